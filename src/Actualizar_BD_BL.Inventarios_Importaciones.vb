' Each parameterless Shared function in this class calls the Actualizar_BD_DAO function of exactly
' the same name and hands back its Boolean unchanged, with no check, retry or logging in between.
' The class keeps no fields, so no call depends on another: running one neither requires nor
' triggers any other. Any sequencing the caller needs among the Tabla_Add_, Campo_add_ and
' Campo_modify_ steps must be arranged outside this class. Nothing here catches exceptions, so an
' error raised inside a data-access call reaches the caller as an exception, not as False.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Partial Public Class Actualizar_BD_BL


    ''' <summary>
    ''' This is one of four doc_*_comercial_parametros forwards, with the notacredito_manual, ticket
    ''' and notaventa variants. Each is a separate call, so a caller that wants all four must invoke
    ''' each one and check each Boolean.
    ''' </summary>
    Public Shared Function Campo_add_doc_ticket_notacredito_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_ticket_notacredito_comercial_parametros()
    End Function

    ''' <summary>
    ''' No code path is shared with the ticket_notacredito variant above. A False from one does not
    ''' stop or change the other, because neither reads the other's result.
    ''' </summary>
    Public Shared Function Campo_add_doc_notacredito_manual_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_notacredito_manual_comercial_parametros()
    End Function

    ''' <summary>
    ''' The function takes no arguments, so this layer passes nothing to the DAO. Whatever the call
    ''' acts on is decided entirely on the data-access side.
    ''' </summary>
    Public Shared Function Campo_add_idcolor_empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcolor_empresas()
    End Function

    ''' <summary>
    ''' Tabla_Add_ and Campo_add_ forwards are mixed together without grouping. The prefix is the
    ''' only difference, and this class treats both kinds the same way.
    ''' </summary>
    Public Shared Function Tabla_Add_COMERCIAL_DEPOSITOS_GARANTIAS_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMERCIAL_DEPOSITOS_GARANTIAS_DETALLE()
    End Function

    ''' <summary>
    ''' The DAO's Boolean is returned as is. No default is substituted, so the caller sees exactly
    ''' what the data-access layer reports.
    ''' </summary>
    Public Shared Function Tabla_Add_CONTRATOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_CONTRATOS()
    End Function

    Public Shared Function Campo_add_idkardex_produccion_costos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idkardex_produccion_costos()
    End Function

    ''' <summary>
    ''' The function is Shared and the class has no fields, so concurrent callers share no state in
    ''' this layer. Any contention would come from the data-access call itself.
    ''' </summary>
    Public Shared Function Campo_add_tipo_impresion_documentos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_impresion_documentos()
    End Function

    ''' <summary>
    ''' This differs from Campo_add_doc_ticket_notacredito_comercial_parametros only in which DAO
    ''' member it calls. Because the names match across both layers, the DAO counterpart of any
    ''' method here can be found by name.
    ''' </summary>
    Public Shared Function Campo_add_doc_ticket_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_ticket_comercial_parametros()
    End Function

    Public Shared Function Tabla_Add_erp_plantilla_consultas() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_erp_plantilla_consultas()
    End Function

    ''' <summary>
    ''' The flag_*_cabecera_documento forwards (notacredito, venta_inafecta, transferencia_gratuita)
    ''' are three separate calls. Adding another one means adding both this kind of pass-through and
    ''' a DAO function with the same name.
    ''' </summary>
    Public Shared Function Campo_add_flag_notacredito_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_notacredito_cabecera_documento()
    End Function

    Public Shared Function Campo_add_flag_acuerdo_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_acuerdo_compras_orden_detalle()
    End Function

    ''' <summary>
    ''' A table-named forward does not call any Campo_add_ forward itself. Any column steps that
    ''' name SEPARACIONES would have to be invoked on their own.
    ''' </summary>
    Public Shared Function Tabla_Add_SEPARACIONES_DEVOLUCION() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_SEPARACIONES_DEVOLUCION()
    End Function

    ''' <summary>
    ''' Many forwards here name cabecera_kardex: idkardex_consignacion, IDINVENTARIO,
    ''' idsucursal_referencia, modo_impresion, idpersona_referencia, idtransformacion and
    ''' IDLIQCONRIPLEY. This class runs none of them as a group.
    ''' </summary>
    Public Shared Function Campo_add_idkardex_consignacion_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idkardex_consignacion_cabecera_kardex()
    End Function

    Public Shared Function Campo_add_flag_venta_inafecta_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_venta_inafecta_cabecera_documento()
    End Function

    Public Shared Function Campo_add_flag_transferencia_gratuita_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_transferencia_gratuita_cabecera_documento()
    End Function

    ''' <summary>
    ''' Tabla_Add_ALMACENES_INVENTARIO_CABECERA and Campo_add_IDINVENTARIO_CABECERA_KARDEX are not
    ''' linked here. A caller may run the column step without the table step, and nothing in this
    ''' class detects or reports that.
    ''' </summary>
    Public Shared Function Tabla_Add_ALMACENES_INVENTARIO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALMACENES_INVENTARIO_CABECERA()
    End Function

    Public Shared Function Campo_add_fecha_cobranza_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_fecha_cobranza_movimiento_documento()
    End Function

    Public Shared Function Campo_add_IDINVENTARIO_CABECERA_KARDEX() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDINVENTARIO_CABECERA_KARDEX()
    End Function

    ''' <summary>
    ''' The verdetallepe and verdetalleps forwards differ by one letter in both the BL and DAO
    ''' names. A rename must be copied exactly into Actualizar_BD_DAO, or the reference will not
    ''' compile.
    ''' </summary>
    Public Shared Function Campo_add_flag_verdetallepe_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_verdetallepe_inventarios_parametros()
    End Function

    Public Shared Function Campo_add_flag_verdetalleps_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_verdetalleps_inventarios_parametros()
    End Function

    ''' <summary>
    ''' This table forward and the many *_compras_parametros and *_COMPRAS_PARAMETROS column
    ''' forwards are called independently. The mixed casing does not matter, because VB resolves
    ''' identifiers without regard to case.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_PARAMETROS()
    End Function

    ''' <summary>
    ''' The cuenta_activo, cuenta_gasto and cuenta_costo forwards on productos parallel the
    ''' CUENTA_*_M_TIPO_PRODUCTO_CUENTA_ANIO trio further down by name only. Neither set calls the
    ''' other.
    ''' </summary>
    Public Shared Function Campo_add_cuenta_activo_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_activo_productos()
    End Function

    Public Shared Function Campo_add_cuenta_gasto_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_gasto_productos()
    End Function

    Public Shared Function Campo_add_cuenta_costo_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_costo_productos()
    End Function

    ''' <summary>
    ''' The tipo_compra pair, for solicitud_detalle and orden_detalle, are two separate calls.
    ''' Running one does not run the other.
    ''' </summary>
    Public Shared Function Campo_add_tipo_compra_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_compra_compras_solicitud_detalle()
    End Function

    Public Shared Function Campo_add_tipo_compra_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_compra_compras_orden_detalle()
    End Function

    ''' <summary>
    ''' Both idpersona forwards, on m_insumos_linea_proveedor and M_DISENO_PROVEEDOR, return their
    ''' own DAO result. Neither sees the outcome of the other.
    ''' </summary>
    Public Shared Function Campo_add_idpersona_m_insumos_linea_proveedor() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idpersona_m_insumos_linea_proveedor()
    End Function

    Public Shared Function Campo_add_idpersona_M_DISENO_PROVEEDOR() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idpersona_M_DISENO_PROVEEDOR()
    End Function

    Public Shared Function Campo_add_comision_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_comision_productos()
    End Function

    Public Shared Function Campo_add_minicodigo_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_minicodigo_m_personas()
    End Function

    Public Shared Function Campo_add_idpersona_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idpersona_productos()
    End Function

    ''' <summary>
    ''' The idempresa and idauditoria cabecera_despacho forwards are independent. If one returns
    ''' False, the other can still be called and may return True.
    ''' </summary>
    Public Shared Function Campo_add_idempresa_cabecera_despacho() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_cabecera_despacho()
    End Function

    Public Shared Function Campo_add_idauditoria_cabecera_despacho() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idauditoria_cabecera_despacho()
    End Function

    ''' <summary>
    ''' Declaration order in this class has no effect on execution. The order steps run in is set
    ''' only by whoever calls them.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_ORDEN_DETALLE_DISTRIBUCION() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_ORDEN_DETALLE_DISTRIBUCION()
    End Function

    Public Shared Function Campo_add_idauditoria_M_DISENO_PROVEEDOR() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idauditoria_M_DISENO_PROVEEDOR()
    End Function

    ''' <summary>
    ''' flag_cuentacontablesc and flag_cuentacontableoc differ only in their last two letters. The
    ''' same sc/oc suffix pair appears again in flag_proyectosc/flag_proyectooc and
    ''' flag_partidasc/flag_partidaoc.
    ''' </summary>
    Public Shared Function Campo_add_flag_cuentacontablesc_COMPRAS_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_cuentacontablesc_COMPRAS_PARAMETROS()
    End Function

    Public Shared Function Campo_add_flag_cuentacontableoc_COMPRAS_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_cuentacontableoc_COMPRAS_PARAMETROS()
    End Function

    Public Shared Function Campo_add_flag_proyecto_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_proyecto_almacenes_movimientos()
    End Function

    Public Shared Function Campo_add_idsucursal_referencia_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_referencia_cabecera_kardex()
    End Function

    Public Shared Function Campo_add_modo_impresion_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_modo_impresion_cabecera_kardex()
    End Function

    ''' <summary>
    ''' Tabla_Add_PRODUCTOS_FICHA_TECNICA is declared further down, but nothing here makes this
    ''' column forward or the observacion one run after it.
    ''' </summary>
    Public Shared Function Campo_add_codigo_insumos_linea_proveedor_productos_ficha_tecnica() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_insumos_linea_proveedor_productos_ficha_tecnica()
    End Function

    Public Shared Function Campo_add_observacion_productos_ficha_tecnica() As Boolean
        Return Actualizar_BD_DAO.Campo_add_observacion_productos_ficha_tecnica()
    End Function

    ''' <summary>
    ''' Several idsucursal forwards target different names (cabecera_documento, m_punto_emision,
    ''' tmp_detalle_documento, and the referencia on cabecera_kardex). Each is its own DAO call.
    ''' </summary>
    Public Shared Function Campo_add_idsucursal_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_cabecera_documento()
    End Function

    Public Shared Function Campo_add_flag_requiere_costo_ALMACENES_MOVIMIENTOS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_requiere_costo_ALMACENES_MOVIMIENTOS()
    End Function

    Public Shared Function Campo_add_idsucursal_m_punto_emision() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_m_punto_emision()
    End Function

    ''' <summary>
    ''' The idcategoria, idlinea and idsublinea forwards on productos form a trio by name. A caller
    ''' that needs all three must call each and combine the Booleans itself.
    ''' </summary>
    Public Shared Function Campo_add_idcategoria_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcategoria_productos()
    End Function

    Public Shared Function Campo_add_idlinea_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idlinea_productos()
    End Function

    Public Shared Function Campo_add_idsublinea_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsublinea_productos()
    End Function

    ''' <summary>
    ''' Tabla_Add_IMPRESORAS and Campo_add_impresoras_impresoras are separate entry points. The
    ''' column forward does not invoke the table forward first.
    ''' </summary>
    Public Shared Function Tabla_Add_IMPRESORAS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_IMPRESORAS()
    End Function

    Public Shared Function Campo_add_idcategoria_almacenes_categorias() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcategoria_almacenes_categorias()
    End Function

    ''' <summary>
    ''' Like every member here, this is a single-statement forward. A maintainer adding logic such
    ''' as logging or error handling would be the first to put behavior in this layer.
    ''' </summary>
    Public Shared Function Tabla_Add_FIRMAS_IMAGENES() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_FIRMAS_IMAGENES()
    End Function

    Public Shared Function Campo_add_doc_notaventa_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_notaventa_comercial_parametros()
    End Function

    Public Shared Function Campo_add_idempresa_almacenes_usuarios() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_almacenes_usuarios()
    End Function

    Public Shared Function Campo_add_flag_proyectosc_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_proyectosc_compras_parametros()
    End Function

    Public Shared Function Campo_add_flag_proyectooc_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_proyectooc_compras_parametros()
    End Function

    ''' <summary>
    ''' Related proyecto forwards (flag_proyectosc, flag_proyectooc,
    ''' flag_proyecto_almacenes_movimientos) are scattered through the class and share no code.
    ''' </summary>
    Public Shared Function Campo_add_idproyecto_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idproyecto_compras_solicitud_cabecera()
    End Function

    ''' <summary>
    ''' The secuencia_familia trio for categorias, lineas and sublineas are independent calls.
    ''' Tabla_Add_FAMILIA_SUBLINEAS further down is not called by the sublineas one.
    ''' </summary>
    Public Shared Function Campo_add_secuencia_familia_categorias() As Boolean
        Return Actualizar_BD_DAO.Campo_add_secuencia_familia_categorias()
    End Function

    Public Shared Function Campo_add_secuencia_familia_lineas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_secuencia_familia_lineas()
    End Function

    Public Shared Function Campo_add_secuencia_familia_sublineas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_secuencia_familia_sublineas()
    End Function

    Public Shared Function Campo_add_codigo_documento_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_documento_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' With no parameters, a caller cannot supply a value or a target for the DAO step through this
    ''' method.
    ''' </summary>
    Public Shared Function Campo_add_logo_empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_logo_empresas()
    End Function

    Public Shared Function Campo_add_flag_cambio_codigo_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_cambio_codigo_almacenes_movimientos()
    End Function

    Public Shared Function Campo_add_flag_usuario_referencia_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_usuario_referencia_almacenes_movimientos()
    End Function

    Public Shared Function Campo_add_idpersona_referencia_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idpersona_referencia_cabecera_kardex()
    End Function

    ''' <summary>
    ''' Tabla_Add_TRANSFORMACIONES_KARDEX, Campo_add_idtransformacion_cabecera_kardex and
    ''' Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX are three separate calls. This class does not
    ''' make them wait on one another.
    ''' </summary>
    Public Shared Function Tabla_Add_TRANSFORMACIONES_KARDEX() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_TRANSFORMACIONES_KARDEX()
    End Function

    Public Shared Function Campo_add_idtransformacion_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idtransformacion_cabecera_kardex()
    End Function

    ''' <summary>
    ''' The tipo_transferencia and idalmacen_transito forwards on ALMACENES_MOVIMIENTOS, and the
    ''' later idalmacen_transferencia_transito one, each return only their own DAO result.
    ''' </summary>
    Public Shared Function Campo_add_tipo_transferencia_ALMACENES_MOVIMIENTOS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_transferencia_ALMACENES_MOVIMIENTOS()
    End Function

    Public Shared Function Campo_add_idalmacen_transito_ALMACENES_MOVIMIENTOS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idalmacen_transito_ALMACENES_MOVIMIENTOS()
    End Function

    Public Shared Function Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX()
    End Function

    Public Shared Function Tabla_Add_ALMACENES_CATEGORIAS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALMACENES_CATEGORIAS()
    End Function

    ''' <summary>
    ''' Only the returned Boolean tells the caller how this step went. If the result is discarded, a
    ''' False goes unnoticed, because nothing here records it.
    ''' </summary>
    Public Shared Function Tabla_Add_ALMACENES_MOVIMIENTOS_VALIDOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALMACENES_MOVIMIENTOS_VALIDOS()
    End Function

    ''' <summary>
    ''' The column steps named for LIQUIDACION_CONSIGNACION_TORTEVEX, and the IDLIQCONRIPLEY columns
    ''' on other tables, are separate calls. This class does not make them wait on this table step.
    ''' </summary>
    Public Shared Function Tabla_Add_LIQUIDACION_CONSIGNACION_TORTEVEX() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_LIQUIDACION_CONSIGNACION_TORTEVEX()
    End Function

    ''' <summary>
    ''' The M_PERSONAS_LOCALES table forward and the IDALMACEN and FLAG_CONTROL_STOCK forwards on
    ''' M_PERSONAS_LOCAL are separate calls, named exactly as their DAO counterparts.
    ''' </summary>
    Public Shared Function Tabla_Add_M_PERSONAS_LOCALES() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_PERSONAS_LOCALES()
    End Function

    Public Shared Function Campo_add_IDLOCAL_CABECERA_DOCUMENTO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDLOCAL_CABECERA_DOCUMENTO()
    End Function

    Public Shared Function Campo_add_IDALMACEN_M_PERSONAS_LOCAL() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDALMACEN_M_PERSONAS_LOCAL()
    End Function

    Public Shared Function Campo_add_FLAG_CONTROL_STOCK_M_PERSONAS_LOCAL() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FLAG_CONTROL_STOCK_M_PERSONAS_LOCAL()
    End Function

    Public Shared Function Campo_add_IDLIQCONRIPLEY_CABECERA_DOCUMENTO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDLIQCONRIPLEY_CABECERA_DOCUMENTO()
    End Function

    Public Shared Function Campo_add_IDLIQCONRIPLEY_CABECERA_KARDEX() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDLIQCONRIPLEY_CABECERA_KARDEX()
    End Function

    Public Shared Function Campo_add_FLAG_FACTURADO_LIQUIDACION_CONSIGNACION_TORTEVEX() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FLAG_FACTURADO_LIQUIDACION_CONSIGNACION_TORTEVEX()
    End Function

    Public Shared Function Tabla_Add_PRODUCTOS_FICHA_TECNICA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_PRODUCTOS_FICHA_TECNICA()
    End Function

    Public Shared Function Tabla_Add_PRODUCTOS_SKU_CLIENTE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_PRODUCTOS_SKU_CLIENTE()
    End Function

    ''' <summary>
    ''' Tabla_Add_PEDIDO_CABECERA and the FECHA, idlocal and fecha_vencimiento column forwards for
    ''' PEDIDO_CABECERA are not chained. A caller running them in sequence must check each result.
    ''' </summary>
    Public Shared Function Tabla_Add_PEDIDO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_PEDIDO_CABECERA()
    End Function

    Public Shared Function Campo_add_FECHA_PEDIDO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FECHA_PEDIDO_CABECERA()
    End Function

    Public Shared Function Campo_add_idlocal_PEDIDO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idlocal_PEDIDO_CABECERA()
    End Function

    Public Shared Function Campo_add_fecha_vencimiento_PEDIDO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_fecha_vencimiento_PEDIDO_CABECERA()
    End Function

    ''' <summary>
    ''' The three idempresa aprobacion forwards, on aprobacion_cabecera, aprobacion_grupo_cabecera
    ''' and compras_parametros, are independent. Each returns its own Boolean.
    ''' </summary>
    Public Shared Function Campo_add_idempresa_aprobacion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_aprobacion_cabecera()
    End Function

    Public Shared Function Campo_add_idempresa_aprobacion_grupo_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_aprobacion_grupo_cabecera()
    End Function

    Public Shared Function Campo_add_idempresa_aprobacion_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_aprobacion_compras_parametros()
    End Function

    Public Shared Function Campo_add_impresoras_impresoras() As Boolean
        Return Actualizar_BD_DAO.Campo_add_impresoras_impresoras()
    End Function

    Public Shared Function Campo_add_idauditoria_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idauditoria_m_formapago()
    End Function

    ''' <summary>
    ''' M_AREA_TRABAJO_EMPRESA and Tabla_Add_M_AREA_TRABAJO, declared at the end, are different DAO
    ''' functions. Calling one never calls the other.
    ''' </summary>
    Public Shared Function Tabla_Add_M_AREA_TRABAJO_EMPRESA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_AREA_TRABAJO_EMPRESA()
    End Function

    Public Shared Function Tabla_Add_TARJETA_TIPO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_TARJETA_TIPO()
    End Function

    ''' <summary>
    ''' Tabla_Add_PUNTOS_CABECERA and Campo_add_codigo_estado_puntos_cabecera are separate. This
    ''' class does not tie the column step to the table step.
    ''' </summary>
    Public Shared Function Tabla_Add_PUNTOS_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_PUNTOS_CABECERA()
    End Function

    Public Shared Function Campo_add_idempresa_sys_usuarios_empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_sys_usuarios_empresas()
    End Function

    Public Shared Function Campo_add_imagen_m_forma_pagoventa() As Boolean
        Return Actualizar_BD_DAO.Campo_add_imagen_m_forma_pagoventa()
    End Function

    Public Shared Function Campo_add_idtransaccion_movimiento_cuenta_banco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idtransaccion_movimiento_cuenta_banco()
    End Function

    Public Shared Function Campo_add_ubigeo_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_ubigeo_m_personas()
    End Function

    ''' <summary>
    ''' Each flag_* forward on almacenes_movimientos (proyecto, requiere_costo, cambio_codigo,
    ''' usuario_referencia, requiere_aprobacion) is its own call, with no shared result.
    ''' </summary>
    Public Shared Function Campo_add_flag_requiere_aprobacion_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_requiere_aprobacion_almacenes_movimientos()
    End Function

    Public Shared Function Campo_add_idalmacen_transferencia_transito_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idalmacen_transferencia_transito_almacenes_movimientos()
    End Function

    Public Shared Function Campo_add_flag_enviado_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_enviado_movimiento_documento()
    End Function

    ''' <summary>
    ''' If the DAO throws here, the exception leaves this method immediately, because there is no
    ''' Try block to turn it into a Boolean.
    ''' </summary>
    Public Shared Function Tabla_Add_APROBACION_GRUPO_CUENTACONTABLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_APROBACION_GRUPO_CUENTACONTABLE()
    End Function

    Public Shared Function Campo_add_cumpleanio_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cumpleanio_m_personas()
    End Function

    Public Shared Function Campo_add_flag_transito_almacenes() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_transito_almacenes()
    End Function

    Public Shared Function Campo_add_idauditoria_inventarios_maquinarias() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idauditoria_inventarios_maquinarias()
    End Function

    ''' <summary>
    ''' Two secuencia forwards live outside the familia group: this one on compras_orden_detalle,
    ''' and the trio on familia_* earlier.
    ''' </summary>
    Public Shared Function Campo_add_secuencia_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_secuencia_compras_orden_detalle()
    End Function

    Public Shared Function Campo_add_tolerancia_ingreso_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tolerancia_ingreso_productos()
    End Function

    Public Shared Function Campo_add_codigo_estado_puntos_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_estado_puntos_cabecera()
    End Function

    Public Shared Function Campo_add_flag_secuencia_aprobacion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_secuencia_aprobacion_cabecera()
    End Function

    ''' <summary>
    ''' The tmp_detalle_documento forwards for idalmacen and idsucursal form a pair. A caller
    ''' needing both must invoke both.
    ''' </summary>
    Public Shared Function Campo_add_idalmacen_tmp_detalle_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idalmacen_tmp_detalle_documento()
    End Function

    Public Shared Function Campo_add_idsucursal_tmp_detalle_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_tmp_detalle_documento()
    End Function

    Public Shared Function Campo_add_idempresa_cambio_dinero_caja() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_cambio_dinero_caja()
    End Function

    ''' <summary>
    ''' This is the only forward whose name starts with Campo_modify, not Campo_add or Tabla_Add. At
    ''' this layer it behaves like the rest: one DAO call, with its Boolean returned.
    ''' </summary>
    Public Shared Function Campo_modify_area_trabajo_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_modify_area_trabajo_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' The area_trabajo_equivalencia, flag_disponible and ABREVIADO forwards on m_area_trabajo run
    ''' independently of Tabla_Add_M_AREA_TRABAJO.
    ''' </summary>
    Public Shared Function Campo_add_area_trabajo_equivalencia_m_area_trabajo() As Boolean
        Return Actualizar_BD_DAO.Campo_add_area_trabajo_equivalencia_m_area_trabajo()
    End Function

    Public Shared Function Campo_add_flag_disponible_m_area_trabajo() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_disponible_m_area_trabajo()
    End Function

    ''' <summary>
    ''' The TARJETA_TIPO column forward is not gated on Tabla_Add_TARJETA_TIPO. Any ordering between
    ''' the two belongs to the caller.
    ''' </summary>
    Public Shared Function Campo_add_flag_dscto_primera_compra_TARJETA_TIPO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_dscto_primera_compra_TARJETA_TIPO()
    End Function

    Public Shared Function Tabla_Add_ALERTAS_SMTP() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALERTAS_SMTP()
    End Function

    Public Shared Function Campo_add_idcalificacion_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcalificacion_m_personas()
    End Function

    ''' <summary>
    ''' Several inventarios_parametros forwards follow here: filtro proyecto, filtro_partidas,
    ''' doc_referencia, items_con_stock, partidas and maquinaria. None reads the others' results.
    ''' </summary>
    Public Shared Function Campo_add_flag_filtro_proyecto_entrada_oc_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_filtro_proyecto_entrada_oc_inventarios_parametros()
    End Function

    Public Shared Function Campo_add_filtro_partidas_inventarios_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_filtro_partidas_inventarios_inventarios_parametros()
    End Function

    Public Shared Function Campo_add_flag_doc_referencia_entrada_oc_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_doc_referencia_entrada_oc_inventarios_parametros()
    End Function

    Public Shared Function Campo_add_flag_items_con_stock_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_items_con_stock_inventarios_parametros()
    End Function

    Public Shared Function Campo_add_flag_frecuencia_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_frecuencia_m_personas()
    End Function

    ''' <summary>
    ''' The idgestor and ruta_gestor forwards on COMPRAS_PARAMETROS are a pair by name. The class
    ''' does not run them together.
    ''' </summary>
    Public Shared Function Campo_add_idgestor_COMPRAS_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idgestor_COMPRAS_PARAMETROS()
    End Function

    Public Shared Function Campo_add_ruta_gestor_COMPRAS_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_ruta_gestor_COMPRAS_PARAMETROS()
    End Function

    Public Shared Function Campo_add_idempresa_kardex_valorizado() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_kardex_valorizado()
    End Function

    ''' <summary>
    ''' Tabla_Add_IMPORTACIONES_DETALLE is declared below, but this column forward does not call it.
    ''' The caller decides the order.
    ''' </summary>
    Public Shared Function Campo_add_codigo_producto_importaciones_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_producto_importaciones_detalle()
    End Function

    Public Shared Function Campo_add_flag_partidas_inventarios_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_partidas_inventarios_inventarios_parametros()
    End Function

    Public Shared Function Campo_add_flag_maquinaria_inventarios_inventarios_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_maquinaria_inventarios_inventarios_parametros()
    End Function

    ''' <summary>
    ''' NUMERO_DUA on IMPORTACIONES_CABECERA is likewise independent of
    ''' Tabla_Add_IMPORTACIONES_CABECERA. A False here does not undo or skip any other step.
    ''' </summary>
    Public Shared Function Campo_add_NUMERO_DUA_IMPORTACIONES_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_NUMERO_DUA_IMPORTACIONES_CABECERA()
    End Function

    ''' <summary>
    ''' Tabla_Add_FAMILIA_GRUPOS and Campo_add_IDGRUPO_PRODUCTOS are separate calls, with no link
    ''' between them in this class.
    ''' </summary>
    Public Shared Function Tabla_Add_FAMILIA_GRUPOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_FAMILIA_GRUPOS()
    End Function

    ''' <summary>
    ''' The five IMPORTACIONES table forwards (CABECERA, DETALLE, CONCEPTOS, GASTOS, COMPRAS) are
    ''' declared in a row. Running them in that order is still up to the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_IMPORTACIONES_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_IMPORTACIONES_CABECERA()
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_IMPORTACIONES_DETALLE()
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_CONCEPTOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_IMPORTACIONES_CONCEPTOS()
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_GASTOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_IMPORTACIONES_GASTOS()
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_COMPRAS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_IMPORTACIONES_COMPRAS()
    End Function

    Public Shared Function Campo_add_IDGRUPO_PRODUCTOS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDGRUPO_PRODUCTOS()
    End Function

    ''' <summary>
    ''' The CUENTA_ACTIVO, CUENTA_GASTO and CUENTA_COSTO forwards on M_TIPO_PRODUCTO_CUENTA_ANIO
    ''' each return their own DAO Boolean. A partial run leaves the rest uncalled.
    ''' </summary>
    Public Shared Function Campo_add_CUENTA_ACTIVO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_CUENTA_ACTIVO_M_TIPO_PRODUCTO_CUENTA_ANIO()
    End Function

    Public Shared Function Campo_add_CUENTA_GASTO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_CUENTA_GASTO_M_TIPO_PRODUCTO_CUENTA_ANIO()
    End Function

    Public Shared Function Campo_add_CUENTA_COSTO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_CUENTA_COSTO_M_TIPO_PRODUCTO_CUENTA_ANIO()
    End Function

    Public Shared Function Tabla_Add_FAMILIA_SUBLINEAS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_FAMILIA_SUBLINEAS()
    End Function

    Public Shared Function Campo_add_ABREVIADO_M_AREA_TRABAJO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_ABREVIADO_M_AREA_TRABAJO()
    End Function

    Public Shared Function Campo_add_IDMODULO_COMPRAS_SOLICITUD_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDMODULO_COMPRAS_SOLICITUD_CABECERA()
    End Function

    ''' <summary>
    ''' The IMPORTE_TOTAL, documento_referencia and GLOSA forwards on compras_proforma_proveedor are
    ''' three calls. Each has to be invoked and checked separately.
    ''' </summary>
    Public Shared Function Campo_add_IMPORTE_TOTAL_compras_proforma_proveedor() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IMPORTE_TOTAL_compras_proforma_proveedor()
    End Function

    Public Shared Function Campo_add_FLAG_COMPRAS_M_PERSONAS_CONTACTO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FLAG_COMPRAS_M_PERSONAS_CONTACTO()
    End Function

    Public Shared Function Campo_add_documento_referencia_compras_proforma_proveedor() As Boolean
        Return Actualizar_BD_DAO.Campo_add_documento_referencia_compras_proforma_proveedor()
    End Function

    Public Shared Function Campo_add_GLOSA_compras_proforma_proveedor() As Boolean
        Return Actualizar_BD_DAO.Campo_add_GLOSA_compras_proforma_proveedor()
    End Function

    Public Shared Function Campo_add_flag_verdetalleap_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_verdetalleap_compras_parametros()
    End Function

    Public Shared Function Campo_add_flag_partidaoc_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_partidaoc_compras_parametros()
    End Function

    Public Shared Function Campo_add_flag_partidasc_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_partidasc_compras_parametros()
    End Function

    Public Shared Function Campo_add_glosa_proforma_proveedor_compras_proforma_comparativo_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_glosa_proforma_proveedor_compras_proforma_comparativo_detalle()
    End Function

    ''' <summary>
    ''' This last forward names the base M_AREA_TRABAJO, whose column forwards appear earlier in the
    ''' class. Because it is declared last, it does not run last unless the caller invokes it last.
    ''' </summary>
    Public Shared Function Tabla_Add_M_AREA_TRABAJO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_AREA_TRABAJO()
    End Function

End Class
