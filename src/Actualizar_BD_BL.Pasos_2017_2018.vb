' Forwards a long list of parameterless steps to DataAccess.Actualizar_BD_DAO. Each public Shared
' function here calls the DAO function of the same name and returns that function's Boolean
' unchanged, adding no logic of its own. The code reads and writes no fields, so the steps share
' no state, and nothing here records which steps have already run. The class enforces no run order
' between steps, so if one DAO step relies on an earlier one, the caller must make the calls in
' that order.
Imports TelviZo.DataAccess.Sentencias_SQL
Imports TelviZo.BusinessEntities

Partial Public Class Actualizar_BD_BL


#Region "20-05-2017"

    ''' <summary>
    ''' Steps prefixed Tabla_Add_ and steps prefixed Campo_add_ are handled the same way here. The
    ''' prefix only mirrors the DAO member being called, so the DAO alone decides what a step does
    ''' and what a True or False result means.
    ''' </summary>
    Public Shared Function Tabla_Add_LETRAS_SITUACION() As Boolean

        ' The DAO member is written without parentheses, and Visual Basic still invokes a
        ' parameterless Function written this way. The returned value is therefore the DAO's
        ' Boolean result, not a reference to the method. If the DAO member ever gains a required
        ' parameter, this line and every sibling line stop compiling.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_LETRAS_SITUACION

    End Function
    ''' <summary>
    ''' This step is declared right after Tabla_Add_LETRAS_SITUACION, but position in source imposes
    ''' no run order. A caller that needs one step to come before the other must call them in that
    ''' order itself.
    ''' </summary>
    Public Shared Function Tabla_Add_LETRAS_SITUACION_DETALLE() As Boolean

        ' No Try/Catch wraps the call. An exception thrown inside the DAO therefore reaches the
        ' caller as an exception rather than being turned into False. Callers that treat False as
        ' the only failure signal must also handle exceptions.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_LETRAS_SITUACION_DETALLE

    End Function
    Public Shared Function Campo_add_IDMOVIMIENTO_documentos_motivos() As Boolean

        ' DataAccess resolves through the enclosing TelviZo namespace, not through the Imports
        ' list at the top of the file. Moving this class out of TelviZo would require
        ' qualifying the reference in full, here and in every step below.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDMOVIMIENTO_documentos_motivos

    End Function
    ''' <summary>
    ''' Each step's name must match its DAO member. Visual Basic ignores case when it binds names,
    ''' but spelling must agree. Renaming a function on one side without the other shows up as a
    ''' compile error here rather than a failure at run time.
    ''' </summary>
    Public Shared Function Campo_add_IDAUDITORIA_documentos_motivos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDAUDITORIA_documentos_motivos

    End Function
    ''' <summary>
    ''' Because the function is Shared, callers use
    ''' Actualizar_BD_BL.Campo_add_FLAG_CONTRA_OD_documentos_motivos() without creating an instance.
    ''' No fields are touched, so calls from different threads share nothing in this layer.
    ''' </summary>
    Public Shared Function Campo_add_FLAG_CONTRA_OD_documentos_motivos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_CONTRA_OD_documentos_motivos

    End Function
    ''' <summary>
    ''' The DAO's Boolean is returned as is. This layer neither logs the outcome nor retries, so
    ''' when a step reports False, deciding what happens next is left entirely to the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_SYS_INCIDENCIAS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_SYS_INCIDENCIAS

    End Function

#End Region

#Region "22-05-2017"

    ''' <summary>
    ''' The #Region blocks only control editor folding. Moving a function into another region, or
    ''' reusing a region label, changes nothing about how or when the step runs.
    ''' </summary>
    Public Shared Function Campo_add_IDKARDEX_DETALLE_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDKARDEX_DETALLE_DOCUMENTO

    End Function
    ''' <summary>
    ''' This call and Campo_add_IDKARDEX_DETALLE_DOCUMENTO are independent. Nothing here checks
    ''' whether the previous step succeeded before this one is allowed to run.
    ''' </summary>
    Public Shared Function Campo_add_IDTRANSACCION_DETALLE_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDTRANSACCION_DETALLE_KARDEX

    End Function
    ''' <summary>
    ''' Visual Basic compares identifiers without regard to case. A new step whose name differs from
    ''' an existing one only in letter case would therefore be rejected as a duplicate member of
    ''' this class.
    ''' </summary>
    Public Shared Function Campo_add_FLAG_USUARIO_REFERENCIA2_almacenes_movimientos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_USUARIO_REFERENCIA2_almacenes_movimientos

    End Function
    Public Shared Function Campo_add_FLAG_ESTABLECIMIENTO_almacenes_movimientos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_ESTABLECIMIENTO_almacenes_movimientos

    End Function
    Public Shared Function Campo_add_FLAG_COMPRAS_m_personas_cuenta_banco() As Boolean

        ' The DAO member is reached through its type name without any instance. It must therefore
        ' be Shared or be declared in a Module, and any DAO step added later has to follow the
        ' same rule to be called this way.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_COMPRAS_m_personas_cuenta_banco

    End Function


#End Region

#Region "25-05-2017"

    Public Shared Function Campo_add_IDALMACEN_ORIGEN_CABECERA_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDALMACEN_ORIGEN_CABECERA_KARDEX

    End Function
    ''' <summary>
    ''' Because Boolean is a value type, the result has only two cases. True from the DAO gives True
    ''' here and False gives False; there is no Nothing or third state for a caller to handle.
    ''' </summary>
    Public Shared Function Tabla_Add_DETALLE_KARDEX_MOVIMIENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_DETALLE_KARDEX_MOVIMIENTO

    End Function
    Public Shared Function Tabla_Add_DETALLE_KARDEX_FACTURACION() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_DETALLE_KARDEX_FACTURACION

    End Function


#End Region

#Region "26-05-2017"

    ''' <summary>
    ''' To add a step, declare the DAO member first. Then add a Shared Function here with the same
    ''' name whose only statement returns that call, following the same shape as this one.
    ''' </summary>
    Public Shared Function Tabla_Add_ALMACENES_PROYECTOS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_ALMACENES_PROYECTOS

    End Function
    Public Shared Function Tabla_Add_PRODUCTOS_RECETA_PRODUCCION() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PRODUCTOS_RECETA_PRODUCCION

    End Function
    Public Shared Function Tabla_Add_PRODUCTOS_IMAGENES() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PRODUCTOS_IMAGENES

    End Function


#End Region

#Region "27-05-2017"

    Public Shared Function Campo_add_IDPERSONA_REFERENCIA2_CABECERA_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPERSONA_REFERENCIA2_CABECERA_KARDEX

    End Function
    ''' <summary>
    ''' Steps that share a target in their names, such as the three here ending in
    ''' CABECERA_DOCUMENTO-like suffixes, are still separate calls. Grouping by suffix gives no
    ''' batching or transaction across them in this layer.
    ''' </summary>
    Public Shared Function Campo_add_CODIGO_MOTIVO_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_CODIGO_MOTIVO_CABECERA_DOCUMENTO

    End Function
    Public Shared Function Campo_add_IDMOVIMIENTO_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDMOVIMIENTO_CABECERA_DOCUMENTO

    End Function


#End Region

#Region "29-05-2017"

    Public Shared Function Campo_add_IDLOCAL_CABECERA_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDLOCAL_CABECERA_KARDEX

    End Function
    Public Shared Function Campo_add_flag_no_kardex_contable_almacenes() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_no_kardex_contable_almacenes

    End Function


#End Region

#Region "09-06-2017"

    Public Shared Function Campo_add_IDAUDITORIA_M_TIPO_PRODUCTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDAUDITORIA_M_TIPO_PRODUCTO

    End Function


#End Region

#Region "10-06-2017"

    ''' <summary>
    ''' Even a region holding a single step follows the same pattern. The function body is only the
    ''' forwarded call, so any validation must live in the DAO or in the caller.
    ''' </summary>
    Public Shared Function Campo_add_IDOT_CABECERA_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDOT_CABECERA_KARDEX

    End Function


#End Region

#Region "13-06-2017"

    Public Shared Function Campo_add_FLAG_CONTRA_PEDIDO_DOCUMENTOS_MOTIVOS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_CONTRA_PEDIDO_DOCUMENTOS_MOTIVOS

    End Function
    Public Shared Function Campo_add_DESCUENTO_IMPORTE_ALMACEN_pedido_Cabecera() As Boolean

        ' The return type is declared As Boolean on both sides of the call. If the DAO member's
        ' return type changed, this Return would need an implicit conversion, and under Option
        ' Strict On that would not compile.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_DESCUENTO_IMPORTE_ALMACEN_pedido_Cabecera

    End Function
    Public Shared Function Campo_add_FLAG_APROBADO_pedido_Cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_APROBADO_pedido_Cabecera

    End Function
    Public Shared Function Campo_add_FLAG_RECHAZADO_pedido_Cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_RECHAZADO_pedido_Cabecera

    End Function
    Public Shared Function Campo_add_USUARIO_APROBACION_pedido_Cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_USUARIO_APROBACION_pedido_Cabecera

    End Function
    Public Shared Function Campo_add_CODIGO_DOCUMENTO_ALMACEN_DOCUMENTOS_MOTIVOS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_CODIGO_DOCUMENTO_ALMACEN_DOCUMENTOS_MOTIVOS

    End Function
    Public Shared Function Campo_add_IDPEDIDO_DETALLE_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPEDIDO_DETALLE_DOCUMENTO

    End Function

#End Region

#Region "14-06-2017"

    ''' <summary>
    ''' This step depends on nothing in this class. Calling it alone, or in any position within a
    ''' sequence of steps, takes exactly the same path: one DAO call and one returned Boolean.
    ''' </summary>
    Public Shared Function Campo_add_IDEMPRESA_PEDIDO_DETALLE() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDEMPRESA_PEDIDO_DETALLE

    End Function


#End Region

#Region "16-06-2017"

    Public Shared Function Campo_add_FLAG_PRECIO_IMPONIBLE_PEDIDO_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_PRECIO_IMPONIBLE_PEDIDO_CABECERA

    End Function


#End Region

#Region "19-06-2017"

    Public Shared Function Campo_add_FECHA_PUERTO_importaciones_cabecera() As Boolean

        ' This step and the next one are independent calls. A False from the first does not stop a
        ' caller from going on to the second; any stop-on-failure rule belongs to the caller.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_FECHA_PUERTO_importaciones_cabecera

    End Function
    Public Shared Function Campo_add_FECHA_VENCIMIENTO_ALMACENAJE_importaciones_cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FECHA_VENCIMIENTO_ALMACENAJE_importaciones_cabecera

    End Function


#End Region

#Region "21-06-2017"

    Public Shared Function Campo_add_IDPEDIDO_DETALLE_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPEDIDO_DETALLE_KARDEX

    End Function


#End Region

#Region "26-06-2017"

    Public Shared Function Campo_add_IDPERSONA_CAJERO_PEDIDO_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPERSONA_CAJERO_PEDIDO_CABECERA

    End Function


#End Region

#Region "27-06-2017"

    Public Shared Function Campo_add_MODO_IMPRESION_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_MODO_IMPRESION_CABECERA_DOCUMENTO

    End Function


#End Region


#Region "28-22-2017"

    Public Shared Function Campo_add_IDEMPRESA_detalle_despacho() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDEMPRESA_detalle_despacho

    End Function

#End Region

#Region "2017_06_29"

    ''' <summary>
    ''' Five steps sit in this region, and each is invoked on its own. A caller wanting
    ''' all-or-nothing behaviour across them gets no help here, since no transaction or rollback is
    ''' opened in this layer.
    ''' </summary>
    Public Shared Function Campo_add_FLAG_CHEQUE_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_CHEQUE_movimiento_documento

    End Function
    Public Shared Function Campo_add_porc_percepcion_cabecera_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_porc_percepcion_cabecera_documento

    End Function
    Public Shared Function Campo_add_importe_percepcion_cabecera_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_importe_percepcion_cabecera_documento

    End Function
    Public Shared Function Campo_add_idtransaccion_percepcion_detalle_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_idtransaccion_percepcion_detalle_documento

    End Function
    Public Shared Function Campo_add_FLAG_AGENTE_PERCEPCION_EMPRESAS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_AGENTE_PERCEPCION_EMPRESAS

    End Function


#End Region

#Region "2017_07_05"

    Public Shared Function Campo_add_FECHA_EMISION_CHEQUE_movimiento_documento() As Boolean

        ' The body repeats the one-line forwarding pattern exactly. Keeping it that way means
        ' reviewers can tell at a glance that a step here holds no logic, and that behaviour
        ' changes go into the DAO.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_FECHA_EMISION_CHEQUE_movimiento_documento

    End Function
    Public Shared Function Campo_add_BANCO_CHEQUE_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_BANCO_CHEQUE_movimiento_documento

    End Function
    Public Shared Function Campo_add_NUMERO_CHEQUE_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_NUMERO_CHEQUE_movimiento_documento

    End Function
    Public Shared Function Campo_add_FECHA_COBRANZA_CHEQUE_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FECHA_COBRANZA_CHEQUE_movimiento_documento

    End Function


#End Region

#Region "2017_07_06"

    Public Shared Function Campo_add_numero_hbl_importaciones_cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_numero_hbl_importaciones_cabecera

    End Function
    Public Shared Function Campo_add_numero_contenedor_importaciones_cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_numero_contenedor_importaciones_cabecera

    End Function


#End Region

#Region "2017_07_11"

    Public Shared Function Campo_add_flag_vale_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_vale_movimiento_documento

    End Function
    Public Shared Function Campo_add_flag_venta_personal_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_venta_personal_movimiento_documento

    End Function


#End Region

#Region "2017_07_12"

    Public Shared Function Campo_add_IMPORTE_PERCEPCION_COMPRAS_ORDEN_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IMPORTE_PERCEPCION_COMPRAS_ORDEN_CABECERA

    End Function


#End Region

#Region "2017_07_17"

    Public Shared Function Campo_add_CODIGO_MONEDA_CHEQUE_movimiento_documento() As Boolean

        ' A single Return with no local variables: nothing is computed between the DAO call and
        ' the result handed back to the caller.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_CODIGO_MONEDA_CHEQUE_movimiento_documento

    End Function


#End Region

#Region "2017_07_21"

    Public Shared Function Campo_add_IDTRANSACCION_NOTACREDITO_movimiento_documento() As Boolean

        ' If the DAO member is removed, this function no longer compiles. Retiring a step
        ' therefore means deleting it here too, along with any caller that still invokes it.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDTRANSACCION_NOTACREDITO_movimiento_documento

    End Function


#End Region

#Region "2017_07_22"

    Public Shared Function Campo_add_TIPO_CAMBIO_PEDIDO_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_TIPO_CAMBIO_PEDIDO_CABECERA

    End Function


#End Region

#Region "2017_07_24"

    Public Shared Function Campo_add_FLAG_TITULO_PEDIDO_DETALLE() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_TITULO_PEDIDO_DETALLE

    End Function


#End Region

#Region "2017_07_26"

    Public Shared Function Campo_add_IDOFERTA_PEDIDO_DETALLE() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDOFERTA_PEDIDO_DETALLE

    End Function


#End Region

#Region "2017_07_27"

    Public Shared Function Campo_add_OBS_PEDIDO_DETALLE() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_OBS_PEDIDO_DETALLE

    End Function


#End Region

#Region "2017_08_4"

    Public Shared Function Campo_add_PRECIO_TITULO_PEDIDO_DETALLE() As Boolean

        ' The result is not stored anywhere in this class. A caller that needs to know later
        ' whether this step succeeded must keep the Boolean itself.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_PRECIO_TITULO_PEDIDO_DETALLE

    End Function


#End Region

#Region "2017_08_9"

    Public Shared Function Campo_add_FLAG_EDITAR_FECHA_ENTRADA_OC_INVENTARIOS_PARAMETROS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_EDITAR_FECHA_ENTRADA_OC_INVENTARIOS_PARAMETROS

    End Function


#End Region

#Region "2017_08_15"

    Public Shared Function Campo_add_FLAG_BLOQUEAR_PERIODO_INVENTARIOS_PAREMETROS() As Boolean

        ' The spelling PAREMETROS in this name differs from the PARAMETROS used by neighbouring
        ' steps. It must stay exactly as it is here, because the call binds to the DAO member
        ' spelled the same way.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_BLOQUEAR_PERIODO_INVENTARIOS_PAREMETROS

    End Function
    Public Shared Function Campo_add_FECHA_BLOQUEO_PERIODO_INVENTARIOS_PARAMETROS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FECHA_BLOQUEO_PERIODO_INVENTARIOS_PARAMETROS

    End Function


#End Region

#Region "2017_08_29"

    Public Shared Function Campo_add_IDPROMOCION_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPROMOCION_CABECERA_DOCUMENTO

    End Function
    Public Shared Function Campo_add_FLAG_PROMOCION_DETALLE_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_PROMOCION_DETALLE_DOCUMENTO

    End Function


#End Region

#Region "2017_09_01"

    Public Shared Function Campo_add_idtipotarjeta_puntos_cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_idtipotarjeta_puntos_cabecera

    End Function
    Public Shared Function Campo_add_IDAUDITORIA_puntos_PARAMETROS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDAUDITORIA_puntos_PARAMETROS

    End Function
    ''' <summary>
    ''' This step is listed after two Campo_add_ steps whose names end in puntos_PARAMETROS-style
    ''' suffixes. Listing order means nothing to the compiler, so whatever order the DAO needs has
    ''' to come from the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_PUNTOS_PARAMETROS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PUNTOS_PARAMETROS

    End Function


#End Region

#Region "2017_09_13"

    Public Shared Function Tabla_Add_ALMACENES_FRENTES() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_ALMACENES_FRENTES

    End Function


#End Region

#Region "2017_09_19"

    Public Shared Function Tabla_Add_criterios_exterior() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_criterios_exterior

    End Function
    Public Shared Function Tabla_Add_COMPRAS_ORDEN_CRITERIOS_EXTERIOR() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_COMPRAS_ORDEN_CRITERIOS_EXTERIOR

    End Function


#End Region

#Region "2017_09_20"

    Public Shared Function Tabla_Add_ADJUNTAR_TABLA() As Boolean

        ' Two adjoining Tabla_Add_ steps appear here. Each reaches its own DAO member, and a
        ' failure reported by one has no effect on whether the other can be called.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_ADJUNTAR_TABLA

    End Function
    Public Shared Function Tabla_Add_ADJUNTAR_ARCHIVO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_ADJUNTAR_ARCHIVO

    End Function


#End Region

#Region "22-09-2017"

    Public Shared Function Tabla_Add_COMPRAS_ORDEN_AVANCE() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_COMPRAS_ORDEN_AVANCE

    End Function


#End Region

#Region "2017_09_26"

    Public Shared Function Tabla_Add_PUNTOS_SALDO_INICIAL() As Boolean

        ' The function takes no parameters, so the DAO step receives no input from this layer.
        ' Anything it needs, such as a connection, has to be obtained inside the DAO.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PUNTOS_SALDO_INICIAL

    End Function


#End Region

#Region "2017_10_01"

    Public Shared Function Campo_add_glosa_detalle_detalle_despacho() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_glosa_detalle_detalle_despacho

    End Function


#End Region

#Region "2017_10_05"

    Public Shared Function Campo_add_FLAG_GRAN_COMPRADOR_EMPRESAS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_GRAN_COMPRADOR_EMPRESAS

    End Function
    Public Shared Function Campo_add_IDAUDITORIA_SYS_PARAMETROS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDAUDITORIA_SYS_PARAMETROS

    End Function


#End Region

#Region "2017_10_23"

    Public Shared Function Campo_add_porc_retencion_COMPRAS_ORDEN_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_porc_retencion_COMPRAS_ORDEN_CABECERA

    End Function
    Public Shared Function Campo_add_importe_retencion_COMPRAS_ORDEN_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_importe_retencion_COMPRAS_ORDEN_CABECERA

    End Function
    Public Shared Function Campo_add_costo_ajuste_detalle_kardex() As Boolean

        ' This step and Campo_add_costo_ajusteD_detalle_kardex are separate members. The trailing
        ' D is part of the name on both this class and the DAO, so the two must not be merged when
        ' editing.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_costo_ajuste_detalle_kardex

    End Function
    Public Shared Function Campo_add_costo_ajusteD_detalle_kardex() As Boolean

        ' This function forwards to the DAO member with the trailing D, not to the one without it.
        ' Swapping the two calls would compile without error and silently run the other step.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_costo_ajusteD_detalle_kardex

    End Function


#End Region

#Region "2017_11_10"

    Public Shared Function Campo_add_FLAG_REQUIERE_FRENTE_INVENTARIOS_PARAMETROS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_REQUIERE_FRENTE_INVENTARIOS_PARAMETROS

    End Function


#End Region

#Region "2017_11_16"

    Public Shared Function Campo_add_iditem_frente_DETALLE_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_iditem_frente_DETALLE_KARDEX

    End Function
    Public Shared Function Campo_add_IDCARACTERISTICA_FRENTE_ALMACENES() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDCARACTERISTICA_FRENTE_ALMACENES

    End Function


#End Region

#Region "2017_11_17"

    Public Shared Function Campo_add_flag_permitir_compra_exterior_almacenes_movimientos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_permitir_compra_exterior_almacenes_movimientos

    End Function
    Public Shared Function Campo_add_fecha_bloqueo_almacenes() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_fecha_bloqueo_almacenes

    End Function


#End Region

#Region "2018_01_03"

    Public Shared Function Campo_add_flag_partida_obra_m_area_trabajo() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_partida_obra_m_area_trabajo

    End Function


#End Region

#Region "2018_02_10"

    Public Shared Function Campo_add_CUENTA_CONSUMO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean

        ' Like every step here, this one returns as soon as the DAO call returns. No follow-up
        ' step is triggered automatically, even when related steps sit in the same region.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_CUENTA_CONSUMO_M_TIPO_PRODUCTO_CUENTA_ANIO

    End Function
    Public Shared Function Campo_add_FLAG_ASIENTO_CONSUMO_almacenes_movimientos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_ASIENTO_CONSUMO_almacenes_movimientos

    End Function


#End Region

#Region "2018_02_15"

    Public Shared Function Campo_add_IDVOUCHER_CABECERA_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDVOUCHER_CABECERA_KARDEX

    End Function


#End Region

#Region "2018_02_16"

    Public Shared Function Campo_add_CODIGO_LIBRO_CONSUMO_almacenes_movimientos() As Boolean

        ' A region may hold a single step. Adding another step later only requires placing a new
        ' forwarding function inside the same #Region block, or anywhere else in the class.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_CODIGO_LIBRO_CONSUMO_almacenes_movimientos

    End Function


#End Region

#Region "2018_02_26"

    Public Shared Function Campo_add_flag_notadebito_documentos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_notadebito_documentos

    End Function


#End Region

#Region "2018_03_06"

    Public Shared Function Campo_add_NOMBRE_TARJETA_puntos_parametros() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_NOMBRE_TARJETA_puntos_parametros

    End Function


#End Region

#Region "2018_03_13"

    Public Shared Function Campo_add_FLAG_PAGO_PUNTOS_comercial_parametros() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_PAGO_PUNTOS_comercial_parametros

    End Function


#End Region

#Region "2018_03_20"

    Public Shared Function Campo_add_IDPARAMETRO_puntos_parametros() As Boolean

        ' The three steps in this region are unrelated as far as this class can tell. A caller can
        ' invoke any subset of them, in any order, without this layer objecting.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPARAMETRO_puntos_parametros

    End Function
    Public Shared Function Campo_add_IDEMPRESA_puntos_parametros() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDEMPRESA_puntos_parametros

    End Function
    Public Shared Function Campo_add_CODIGO_ESTADO_puntos_parametros() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_CODIGO_ESTADO_puntos_parametros

    End Function


#End Region

#Region "2018_04_17"

    Public Shared Function Campo_add_IDSUCURSAL_puntos_movimiento() As Boolean

        ' This region holds six forwarding steps. A caller running them in sequence and stopping
        ' on the first False must check each result itself; none of these functions reads
        ' another's outcome.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDSUCURSAL_puntos_movimiento

    End Function
    Public Shared Function Campo_add_PUNTOS_APLICADOS_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_PUNTOS_APLICADOS_CABECERA_DOCUMENTO

    End Function
    Public Shared Function Campo_add_PUNTOS_GANADOS_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_PUNTOS_GANADOS_CABECERA_DOCUMENTO

    End Function
    Public Shared Function Campo_add_IDTRANSACCION_puntos_movimiento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDTRANSACCION_puntos_movimiento

    End Function
    Public Shared Function Campo_add_IDPERSONA_puntos_movimiento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPERSONA_puntos_movimiento

    End Function
    Public Shared Function Campo_add_IDEMPRESA_puntos_movimiento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDEMPRESA_puntos_movimiento

    End Function


#End Region

#Region "2018_04_30"

    Public Shared Function Campo_add_IDVALE_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDVALE_movimiento_documento

    End Function
    Public Shared Function Campo_add_FLAG_APLICADO_vales_consumo() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_APLICADO_vales_consumo

    End Function


#End Region

#Region "2018_07_09"

    Public Shared Function Campo_add_IDADJUNTAR_COMPRAS_ORDEN_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDADJUNTAR_COMPRAS_ORDEN_CABECERA

    End Function
    Public Shared Function Campo_add_IDPROYECTO_COMPRAS_ORDEN_DETALLES() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPROYECTO_COMPRAS_ORDEN_DETALLES

    End Function
    Public Shared Function Campo_add_PORCENTAJE_AVANCE_COMPRAS_ORDEN_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_PORCENTAJE_AVANCE_COMPRAS_ORDEN_CABECERA

    End Function
    Public Shared Function Campo_add_IMPORTE_AVANCE_COMPRAS_ORDEN_CABECERA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IMPORTE_AVANCE_COMPRAS_ORDEN_CABECERA

    End Function
    Public Shared Function Campo_add_FLAG_CTS_m_personas_cuenta_banco() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_CTS_m_personas_cuenta_banco

    End Function
    Public Shared Function Campo_add_FLAG_PROVEEDORES_m_personas_cuenta_banco() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_PROVEEDORES_m_personas_cuenta_banco

    End Function
    Public Shared Function Campo_add_CCI_PROVEEDORES_m_personas_cuenta_banco() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_CCI_PROVEEDORES_m_personas_cuenta_banco

    End Function
    Public Shared Function Campo_add_IDVOUCHER_COBRANZA_CABECERA_DOCUMENTO() As Boolean

        ' A step's name alone does not tell the caller whether it is safe to repeat. That depends
        ' only on the DAO implementation, because this function adds no check before forwarding.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDVOUCHER_COBRANZA_CABECERA_DOCUMENTO

    End Function
    Public Shared Function Campo_add_FLAG_REDONDEO_CABECERA_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_REDONDEO_CABECERA_DOCUMENTO

    End Function
    Public Shared Function Campo_add_FLAG_PARTIDA_CONSUMO_ALMACENES_MOVIMIENTOS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_PARTIDA_CONSUMO_ALMACENES_MOVIMIENTOS

    End Function


#End Region

#Region "2018_08_01"

    Public Shared Function Campo_add_flag_requiere_lote_productos() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_requiere_lote_productos

    End Function


#End Region

#Region "2018_08_02"

    Public Shared Function Campo_add_flag_inventario_compras_orden_detalle() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_flag_inventario_compras_orden_detalle

    End Function


#End Region

#Region "2018_08_03"

    Public Shared Function Campo_add_IDPERSONA_puntos_cabecera() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDPERSONA_puntos_cabecera

    End Function


#End Region

#Region "2018_08_04"

    Public Shared Function Campo_add_centro_costo_m_personas() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_centro_costo_m_personas

    End Function


#End Region

#Region "2018_08_07"

    Public Shared Function Campo_add_movimiento_cuenta_banco_movimiento_documento() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_movimiento_cuenta_banco_movimiento_documento

    End Function


#End Region

#Region "2018_08_08"

    Public Shared Function Campo_add_FLAG_REQUIERE_LOTE_ALMACENES_MOVIMIENTOS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_REQUIERE_LOTE_ALMACENES_MOVIMIENTOS

    End Function


#End Region

#Region "2018_08_11"

    Public Shared Function Campo_add_FLAG_PRECIO_IMPONIBLE_CABECERA_KARDEX() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_PRECIO_IMPONIBLE_CABECERA_KARDEX

    End Function


#End Region

#Region "2018_08_13"

    Public Shared Function Campo_add_FLAG_ATIENDE_OC_COMPLETO_compras_parametros() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_ATIENDE_OC_COMPLETO_compras_parametros

    End Function


#End Region

#Region "2018_08_16"

    Public Shared Function Tabla_Add_PUNTOS_SUCURSALES() As Boolean

        ' This Tabla_Add_ step and the Campo_add_ step after it share a region but run as two
        ' separate calls. Neither waits for nor inspects the other.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PUNTOS_SUCURSALES

    End Function
    Public Shared Function Campo_add_CODIGO_MARCA_m_sucursales() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_CODIGO_MARCA_m_sucursales

    End Function


#End Region

#Region "2018_08_28"

    Public Shared Function Campo_add_PESO_BRUTO_PRODUCTOS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_PESO_BRUTO_PRODUCTOS

    End Function


#End Region

#Region "2018_09_10"

    Public Shared Function Tabla_Add_CABECERA_DOCUMENTO_DETALLE_DESCUENTO() As Boolean

        ' A DAO member marked Private or Friend in another assembly would not be reachable from
        ' here. This forwarding works only while the DAO member stays visible to this class.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_CABECERA_DOCUMENTO_DETALLE_DESCUENTO

    End Function


#End Region

#Region "2018_09_11"

    Public Shared Function Tabla_Add_PROMOCION_CAMPANIA() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PROMOCION_CAMPANIA

    End Function


#End Region

#Region "2018_09_11 promocion"

    Public Shared Function Tabla_Add_PROMOCION_LIQUIDACIONES() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PROMOCION_LIQUIDACIONES

    End Function


#End Region

#Region "2018_09_12 promocion"

    Public Shared Function Tabla_Add_PROMOCION_LIQUIDACIONES_MARCA() As Boolean

        ' This region reuses the label of the region just before it. Visual Basic allows repeated
        ' region labels because #Region has no effect on compiled code.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PROMOCION_LIQUIDACIONES_MARCA

    End Function


#End Region

#Region "2018_09_12 promocion"

    Public Shared Function Tabla_Add_PROMOCION_PROMOCION_LIQUIDACIONES_DETALLE() As Boolean

        ' The word PROMOCION appears twice in this name. The DAO member carries the same
        ' repetition, so renaming either one means renaming both together.
        Return DataAccess.Actualizar_BD_DAO.Tabla_Add_PROMOCION_PROMOCION_LIQUIDACIONES_DETALLE

    End Function


#End Region

#Region "2018_09_19 promocion"

    Public Shared Function Campo_add_FLAG_VISIBLE_PRODUCTOS() As Boolean

        ' A Campo_add_ step placed under a region label shared with Tabla_Add_ steps is still
        ' forwarded exactly like them. The label gives no ordering guarantee relative to those
        ' steps.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_VISIBLE_PRODUCTOS

    End Function


#End Region

#Region "2018_09_25 promocion"

    Public Shared Function Campo_add_FLAG_MAILING_M_PERSONAS() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_MAILING_M_PERSONAS

    End Function
    Public Shared Function Campo_add_FLAG_FECHA_NAC_M_PERSONAS() As Boolean

        ' This step and Campo_add_FLAG_MAILING_M_PERSONAS are separate calls. If one reports
        ' False, the other is still run only if the caller chooses to call it.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_FECHA_NAC_M_PERSONAS

    End Function


#End Region

#Region "2018_09_27 promocion"

    Public Shared Function Campo_add_FLAG_DSCTO_PREFERENCIAL_DETALLE_DOCUMENTO() As Boolean

        Return DataAccess.Actualizar_BD_DAO.Campo_add_FLAG_DSCTO_PREFERENCIAL_DETALLE_DOCUMENTO

    End Function
    Public Shared Function Campo_add_IDLIQUIDACION_DETALLE_DOCUMENTO() As Boolean

        ' This is the last step declared here. New steps can be added after it, but their position
        ' conveys no run order unless the caller calls them in that sequence.
        Return DataAccess.Actualizar_BD_DAO.Campo_add_IDLIQUIDACION_DETALLE_DOCUMENTO

    End Function


#End Region

End Class
