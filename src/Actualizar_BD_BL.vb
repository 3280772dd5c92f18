' Exposes a flat set of shared entry points that each forward, with no logic of their own, to the
' same-named member of Actualizar_BD_DAO and hand back its result unchanged. Control goes from the
' caller into this class, on to the DAO, and straight back. The class has no fields, so no state
' is shared between calls and nothing is cached, and a second call reaches the DAO again. Nothing
' here orders the calls or checks what an earlier call returned, so any required sequence, and
' what a repeated call does, is settled by the caller and the DAO. Exceptions raised below are not
' caught and reach the caller as thrown.
Imports TelviZo.DataAccess



Partial Public Class Actualizar_BD_BL


    ''' <summary>
    ''' Shared, so callers use Actualizar_BD_BL.Campo_Add_flag_donacion() without an instance. The
    ''' DAO's Boolean is returned as is. This layer neither reads True or False nor retries, so a
    ''' caller that must react to a False has to test the value itself. Every Boolean method below
    ''' has this same one-line pass-through shape.
    ''' </summary>
    Public Shared Function Campo_Add_flag_donacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_flag_donacion()
    End Function

    ''' <summary>
    ''' Its own DAO member, separate from the IdAlmacen_Consignacion and
    ''' Flag_Consignacion_Sucursales wrappers further down. Calling this one triggers neither of
    ''' them.
    ''' </summary>
    Public Shared Function Campo_Add_flag_almacen_consignacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_flag_almacen_consignacion()
    End Function

    Public Shared Function Campo_Add_URL() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_URL()

    End Function

    ''' <summary>
    ''' Like URL, NOMBRE and PASS around it, this wrapper takes no arguments. Whatever column
    ''' definition or value is involved is fixed inside the DAO, not passed from here.
    ''' </summary>
    Public Shared Function Campo_Add_USER() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_USER()

    End Function
    Public Shared Function Campo_Add_IDTIPOCOLA() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IDTIPOCOLA()

    End Function
    Public Shared Function Campo_Add_NOMBRE() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_NOMBRE()

    End Function

    Public Shared Function Campo_Add_PASS() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_PASS()

    End Function

    Public Shared Function Campo_Add_flag_colas() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_flag_colas()

    End Function

    Public Shared Function Campo_Add_IdAlmacen_Consignacion() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAlmacen_Consignacion()

    End Function


    Public Shared Function Campo_Add_Flag_Consignacion_Sucursales() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Consignacion_Sucursales()

    End Function

    ''' <summary>
    ''' This is the only member that takes arguments and the only one that returns Integer. Both
    ''' strings go to the DAO by position, column first and table second, so swapping them at a call
    ''' site still compiles but asks the DAO a different question. Nothing here checks for Nothing
    ''' or empty strings, and the Integer comes back raw, so callers must compare it as a number
    ''' rather than treat it as a Boolean.
    ''' </summary>
    Public Shared Function Existe_Campo(ByVal campo As String, ByVal Tabla As String) As Integer
        Return Actualizar_BD_DAO.Existe_Campo(campo, Tabla)
    End Function

    Public Shared Function Campo_Add_Igv_Adelantado_Cabecera_Documento_Caja() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Igv_Adelantado_Cabecera_Documento_Caja()

    End Function

    ''' <summary>
    ''' This call and Campo_Add_Codigo_Transaccion_Ref_Cabecera_Documento_Caja further down are two
    ''' distinct DAO members. Invoking one does not invoke the other.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Transaccion_Cabecera_Documento_Caja() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Transaccion_Cabecera_Documento_Caja()

    End Function


    Public Shared Function Campo_Add_Flag_Actualiza_Precio_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Actualiza_Precio_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_Categorias_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Ruta_Imagenes_Categorias_M_Parametro_PuntoVenta()

    End Function


    Public Shared Function Campo_Add_Flag_Gift_Card_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Gift_Card_M_Parametro_PuntoVenta()

    End Function

    ''' <summary>
    ''' Wrapper names match the DAO member names letter for letter, including spellings such as
    ''' Rretrail here and Ddelivery below. A search for one therefore finds the other.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_Rretrail_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Rretrail_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_Fast_Food_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Fast_Food_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_Ddelivery_Cabecera_Documento_Caja() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Ddelivery_Cabecera_Documento_Caja()

    End Function


    Public Shared Function Campo_Add_Codigo_Ubicacion_M_Familia_Categorias() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Ubicacion_M_Familia_Categorias()

    End Function


    ''' <summary>
    ''' Tabla_ members are forwarded exactly like the Campo_ ones. The prefix only selects which DAO
    ''' member runs and does not change how the result is handled here.
    ''' </summary>
    Public Shared Function Tabla_Add_M_Ubicaciones() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Ubicaciones()

    End Function

    ''' <summary>
    ''' Despite the Update prefix, this wrapper has the same shape as the Add ones and takes no
    ''' parameters. Whatever it writes is decided entirely inside the DAO.
    ''' </summary>
    Public Shared Function Campo_Update_Puerto_Impresion_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Update_Puerto_Impresion_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_Lineas_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Ruta_Imagenes_Lineas_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_SubLineas_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Ruta_Imagenes_SubLineas_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Ruta_Logo_Comercial_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Ruta_Logo_Comercial_M_Parametro_PuntoVenta()

    End Function

    ''' <summary>
    ''' A second Flag_Stock_Cero_Consultas wrapper, aimed at M_Parametros, appears later. The two
    ''' reach different DAO members, and calling this one leaves the other undone.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_Stock_Cero_Consultas_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Stock_Cero_Consultas_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Codigo_Inventario_Cabecera_Kardex() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Inventario_Cabecera_Kardex()

    End Function

    Public Shared Function Tabla_Add_Detalle_Cierre_Caja() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Detalle_Cierre_Caja()

    End Function

    Public Shared Function Tabla_Add_Detalle_Cierre_Caja_Cambio_Moneda() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Detalle_Cierre_Caja_Cambio_Moneda()

    End Function

    Public Shared Function Campo_Add_Codigo_Movimiento_Caja_Ref_Movimiento_Documento() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Movimiento_Caja_Ref_Movimiento_Documento()

    End Function

    Public Shared Function Campo_Add_Codigo_Transaccion_Ref_Cabecera_Documento_Caja() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Transaccion_Ref_Cabecera_Documento_Caja()

    End Function

    Public Shared Function Campo_Add_Flag_Restaurant_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Restaurant_M_Parametro_PuntoVenta()

    End Function

    ''' <summary>
    ''' Each Historial table or column has its own wrapper, and nothing here calls a Historial
    ''' member together with its non-Historial counterpart. A caller that needs both must call both.
    ''' </summary>
    Public Shared Function Tabla_Add_Cabecera_Documento_Caja_Historial() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Cabecera_Documento_Caja_Historial()

    End Function

    Public Shared Function Tabla_Add_Movimiento_Documento_Caja_Historial() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Movimiento_Documento_Caja_Historial()

    End Function

    Public Shared Function Tabla_Add_M_Mozos() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Mozos()

    End Function

    Public Shared Function Tabla_Add_M_Mesas() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Mesas()

    End Function

    ''' <summary>
    ''' Nothing here checks that Tabla_Add_M_Mozos has run or returned True before this call. If the
    ''' DAO depends on that, the caller must make the calls in that order and check the first
    ''' result.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Usuario_M_Mozos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Usuario_M_Mozos()

    End Function


    Public Shared Function Campo_Add_Clave_M_Mozos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Clave_M_Mozos()

    End Function

    Public Shared Function Tabla_Add_Cabecera_Pedido_Caja() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Cabecera_Pedido_Caja()

    End Function

    Public Shared Function Tabla_Add_Detalle_Pedido_Caja() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Detalle_Pedido_Caja()

    End Function

    ''' <summary>
    ''' The prefix is Funcion_ rather than Tabla_ or Campo_, yet the handling is identical: one DAO
    ''' call with its Boolean passed straight back.
    ''' </summary>
    Public Shared Function Funcion_Add_FormatNum() As Boolean

        Return Actualizar_BD_DAO.Funcion_Add_FormatNum()

    End Function

    ''' <summary>
    ''' Flag_Gift_Card is reached through three separate wrappers: this one, the
    ''' M_Parametro_PuntoVenta one above and Flag_Gift_Card_No_BV_FT further down. None of them
    ''' calls another.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_Gift_Card_M_Forma_PagoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Gift_Card_M_Forma_PagoVenta()

    End Function

    Public Shared Function Campo_Add_Columnas_Etiqueta_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Columnas_Etiqueta_M_Parametro_PuntoVenta()

    End Function


    Public Shared Function Campo_Add_Flag_Tarjeta_Debito_M_Forma_PagoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Tarjeta_Debito_M_Forma_PagoVenta()

    End Function


    ''' <summary>
    ''' The Tarjeta_Credito flag for M_Forma_PagoVenta here and the one for M_Parametro_PuntoVenta
    ''' below are independent calls. Running one leaves the other untouched.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_Tarjeta_Credito_M_Forma_PagoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Tarjeta_Credito_M_Forma_PagoVenta()

    End Function

    Public Shared Function Campo_Add_Cheque_Dias_M_Forma_PagoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Cheque_Dias_M_Forma_PagoVenta()

    End Function


    Public Shared Function Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja()

    End Function

    ''' <summary>
    ''' This is the Historial counterpart of the wrapper just above. The two are never chained here,
    ''' so adding Tarjeta_Cuotas in one place does not add it in the other.
    ''' </summary>
    Public Shared Function Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja_Historial() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja_Historial()

    End Function

    Public Shared Function Campo_Add_Flag_Cheque_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Cheque_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_Tarjeta_Credito_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Tarjeta_Credito_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Redondea_Igv_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Redondea_Igv_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_No_Ticket_FT_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_No_Ticket_FT_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_No_Ticket_NC_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_No_Ticket_NC_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Tabla_Add_M_CuentaBanco() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_CuentaBanco()

    End Function

    Public Shared Function Tabla_Add_Movimiento_CajaVenta_Cuotas() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Movimiento_CajaVenta_Cuotas()

    End Function

    Public Shared Function Campo_Add_Ruta_Reportes_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Ruta_Reportes_M_Parametro_PuntoVenta()

    End Function


    Public Shared Function Campo_Add_Ruta_Imagenes_Genericos_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Ruta_Imagenes_Genericos_M_Parametro_PuntoVenta()

    End Function


    Public Shared Function Campo_Add_Flag_Gift_Card_No_BV_FT_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Gift_Card_No_BV_FT_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_Saludo_Onomastico_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Saludo_Onomastico_M_Parametro_PuntoVenta()

    End Function

    ''' <summary>
    ''' The Dias_Antes and Dias_Despues wrappers, like Flag_Saludo_Onomastico before them, are three
    ''' independent calls. None of them takes a day count from the caller.
    ''' </summary>
    Public Shared Function Campo_Add_Dias_Antes_Onomastico_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Dias_Antes_Onomastico_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Dias_Despues_Onomastico_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Dias_Despues_Onomastico_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Campo_Add_Flag_NoMailing_M_Auxiliares() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_NoMailing_M_Auxiliares()

    End Function

    ''' <summary>
    ''' This begins six consecutive ERP_ table wrappers, from ERP_Acceso through
    ''' ERP_Programa_Acceso. None of them calls another, so each must be invoked on its own.
    ''' </summary>
    Public Shared Function Tabla_Add_ERP_Acceso() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_ERP_Acceso()

    End Function

    Public Shared Function Tabla_Add_ERP_Acceso_Det() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_ERP_Acceso_Det()

    End Function

    Public Shared Function Tabla_Add_ERP_Grupos() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_ERP_Grupos()

    End Function


    Public Shared Function Tabla_Add_ERP_Grupo_Usuario() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_ERP_Grupo_Usuario()

    End Function

    Public Shared Function Tabla_Add_ERP_Programas() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_ERP_Programas()

    End Function

    Public Shared Function Tabla_Add_ERP_Programa_Acceso() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_ERP_Programa_Acceso()

    End Function


    Public Shared Function Campo_Add_EMail_Sys_Usuarios() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_EMail_Sys_Usuarios()

    End Function

    Public Shared Function Campo_Add_Codigo_Sucursal_M_Sede_Central() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Sucursal_M_Sede_Central()

    End Function

    Public Shared Function Campo_Add_Flag_Stock_Cero_Consultas_M_Parametros() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Stock_Cero_Consultas_M_Parametros()

    End Function

    Public Shared Function Campo_Add_Flag_Venta_Personal_M_Forma_PagoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Venta_Personal_M_Forma_PagoVenta()

    End Function

    ''' <summary>
    ''' The Cabecera_Provision column wrappers that start here each add through their own DAO
    ''' member. Nothing here groups them into one call or stops after a False.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Estado_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Codigo_Moneda_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Moneda_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_IdProyecto_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdProyecto_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Flag_Fondo_Garantia_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Fondo_Garantia_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Codigo_Proyecto_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Proyecto_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Detalle_Provision()

    End Function

    Public Shared Function Tabla_Add_Area_Trabajo() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Area_Trabajo()

    End Function

    ''' <summary>
    ''' M_Partidas and M_Partidas_Contable are separate wrappers. A True from one says nothing about
    ''' the other.
    ''' </summary>
    Public Shared Function Tabla_Add_M_Partidas() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Partidas()

    End Function

    Public Shared Function Tabla_Add_M_Partidas_Contable() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Partidas_Contable()

    End Function


    Public Shared Function Tabla_Add_Concepto_Contable() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Concepto_Contable()

    End Function

    Public Shared Function Tabla_Add_Concepto_Contable_Plan_Cuenta() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Concepto_Contable_Plan_Cuenta()

    End Function


    Public Shared Function Tabla_Add_Proyectos() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Proyectos()

    End Function


    Public Shared Function Tabla_Add_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Documentos_Recepcion_Cabecera()

    End Function

    Public Shared Function Tabla_Add_Documentos_Recepcion_Detalle() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Documentos_Recepcion_Detalle()

    End Function


    Public Shared Function Tabla_Add_Presupuesto_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Presupuesto_Cabecera()

    End Function

    Public Shared Function Tabla_Add_Presupuesto_Detalle() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Presupuesto_Detalle()

    End Function

    Public Shared Function Campo_Add_Flag_Requiere_Proyecto_M_Parametros() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Requiere_Proyecto_M_Parametros()

    End Function


    Public Shared Function Campo_Add_Flag_Mostrar_Fondo_Garantia_M_Parametros() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Mostrar_Fondo_Garantia_M_Parametros()

    End Function

    Public Shared Function Campo_Add_Flag_Utilizar_Partida_M_Parametros() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Utilizar_Partida_M_Parametros()

    End Function

    Public Shared Function Campo_Add_Flag_Utilizar_Concepto_M_Parametros() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Utilizar_Concepto_M_Parametros()

    End Function

    Public Shared Function Campo_Add_Codigo_Recepcion_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Recepcion_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Porc_Renta_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Porc_Renta_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Flag_Mostrar_Imagen_M_Parametro_PuntoVenta() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Mostrar_Imagen_M_Parametro_PuntoVenta()

    End Function

    Public Shared Function Tabla_Add_Documentos_Recepcion_Programacion() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Documentos_Recepcion_Programacion()

    End Function


    Public Shared Function Campo_Add_Codigo_Programacion_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Programacion_Documentos_Recepcion_Cabecera()

    End Function


    Public Shared Function Campo_Add_Flag_Rechazado_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Rechazado_Documentos_Recepcion_Cabecera()

    End Function

    Public Shared Function Campo_Add_Obs_Rechazado_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Obs_Rechazado_Documentos_Recepcion_Cabecera()

    End Function

    Public Shared Function Campo_Add_Flag_Enviado_Documentos_Recepcion_Programacion() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_Enviado_Documentos_Recepcion_Programacion()

    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Chequera_Item() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Detalle_Chequera_Item()

    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Chequera_Item() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Chequera_Item()

    End Function

    Public Shared Function Campo_Add_Id_Color_M_Estados() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Id_Color_M_Estados()

    End Function

    ''' <summary>
    ''' IdAuditoria goes through a separate wrapper for each of seven targets: M_Estados,
    ''' Documentos_Recepcion_Programacion, Cabecera_Provision, Cabecera_Chequera, Detalle_Chequera,
    ''' M_TipoIdentidad and M_Admision. No single call here covers them all.
    ''' </summary>
    Public Shared Function Campo_Add_IdAuditoria_M_Estados() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Estados()

    End Function

    Public Shared Function Campo_Add_IdAuditoria_Documentos_Recepcion_Programacion() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Documentos_Recepcion_Programacion()

    End Function

    Public Shared Function Campo_Add_Obs_Procesado_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Obs_Procesado_Documentos_Recepcion_Cabecera()

    End Function

    Public Shared Function Campo_Add_Obs_Aprobado_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Obs_Aprobado_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Secuencia_Proyecto_Documentos_Recepcion_Programacion() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Secuencia_Proyecto_Documentos_Recepcion_Programacion()

    End Function


    ''' <summary>
    ''' Neto_Pagar_Soles and Neto_Pagar_Dolares come in four wrappers, two for Cabecera_Provision
    ''' and two for Documentos_Recepcion_Cabecera. Each is its own DAO call and must be made on its
    ''' own.
    ''' </summary>
    Public Shared Function Campo_Add_Neto_Pagar_Soles_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Neto_Pagar_Soles_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Dolares_Cabecera_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Neto_Pagar_Dolares_Cabecera_Provision()

    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Soles_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Neto_Pagar_Soles_Documentos_Recepcion_Cabecera()

    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Dolares_Documentos_Recepcion_Cabecera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Neto_Pagar_Dolares_Documentos_Recepcion_Cabecera()

    End Function

    Public Shared Function Campo_Add_Numeracion_Proyecto_Documentos_Recepcion_Programacion() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Numeracion_Proyecto_Documentos_Recepcion_Programacion()

    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Chequera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Chequera()

    End Function

    Public Shared Function Campo_Add_IdAuditoria_Detalle_Chequera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Detalle_Chequera()

    End Function

    Public Shared Function Campo_Add_Responsable_Proyecto_Proyectos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Responsable_Proyecto_Proyectos()

    End Function

    Public Shared Function Campo_Add_Aprueba_Programacion_Pagos_Proyectos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Aprueba_Programacion_Pagos_Proyectos()

    End Function

    Public Shared Function Campo_Add_Entrega_Programacion_Pagos_Proyectos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Entrega_Programacion_Pagos_Proyectos()

    End Function

    Public Shared Function Campo_Add_Recibe_Programacion_Pagos_Proyectos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Recibe_Programacion_Pagos_Proyectos()

    End Function

    Public Shared Function Campo_Add_Fecha_Inicio_Proyectos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Fecha_Inicio_Proyectos()

    End Function

    ''' <summary>
    ''' This is the second Update-prefixed member, and like
    ''' Campo_Update_Puerto_Impresion_M_Parametro_PuntoVenta it forwards with no inputs. Any rows it
    ''' changes are chosen in the DAO.
    ''' </summary>
    Public Shared Function Campo_Update_Codigo_Auxiliar_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Update_Codigo_Auxiliar_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Flag_OPago_Documentos() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Flag_OPago_Documentos()

    End Function

    Public Shared Function Campo_Add_Codigo_Documento_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Documento_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Documento_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Documento_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Adelanto_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Adelanto_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Transferencia_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Transferencia_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Codigo_Banco_Ref_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Banco_Ref_Detalle_Provision()

    End Function

    Public Shared Function Campo_Add_Cuenta_Banco_Ref_Detalle_Provision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Cuenta_Banco_Ref_Detalle_Provision()

    End Function

    ''' <summary>
    ''' The three Auditoria_ table wrappers (Estados, Tabla and Movimientos) are independent of the
    ''' IdAuditoria column wrappers. Calling one group does not trigger the other.
    ''' </summary>
    Public Shared Function Tabla_Add_Auditoria_Estados() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Auditoria_Estados()

    End Function

    Public Shared Function Tabla_Add_Auditoria_Tabla() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Auditoria_Tabla()

    End Function

    Public Shared Function Tabla_Add_Auditoria_Movimientos() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Auditoria_Movimientos()

    End Function

    Public Shared Function Tabla_Add_M_TipoIdentidad() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_TipoIdentidad()

    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_TipoIdentidad() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_TipoIdentidad()

    End Function


    Public Shared Function Tabla_Add_M_Admision() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Admision()

    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Admision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Admision()

    End Function

    ''' <summary>
    ''' Campo_Add_Codigo_Alumno_M_Admision is not linked to Tabla_Add_M_Admision here. The caller
    ''' decides whether both run and in what order.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Alumno_M_Admision() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Alumno_M_Admision()

    End Function

    Public Shared Function Tabla_Add_Imagenes() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_Imagenes()

    End Function


    Public Shared Function Tabla_Add_M_Programas() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Programas()

    End Function


    Public Shared Function Tabla_Add_M_Programas_Cursos() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Programas_Cursos()

    End Function

    Public Shared Function Tabla_Add_M_Sedes() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Sedes()

    End Function

    Public Shared Function Tabla_Add_M_Sede_Ubicacion() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Sede_Ubicacion()

    End Function

    Public Shared Function Tabla_Add_M_Feriados() As Boolean

        Return Actualizar_BD_DAO.Tabla_Add_M_Feriados()

    End Function

    Public Shared Function Campo_Add_Codigo_Voucher_Egreso_Detalle_Chequera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_Codigo_Voucher_Egreso_Detalle_Chequera()

    End Function


    ''' <summary>
    ''' The pattern for another step is a DAO member plus a matching one-line Public Shared wrapper
    ''' of the same shape here. Every existing wrapper mirrors its DAO name exactly and returns the
    ''' DAO's value without change.
    ''' </summary>
    Public Shared Function Campo_Add_IdProyecto_Detalle_Chequera() As Boolean

        Return Actualizar_BD_DAO.Campo_Add_IdProyecto_Detalle_Chequera()

    End Function


End Class
