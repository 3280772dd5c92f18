' Exposes a flat set of database update steps as shared Boolean functions, each forwarding to the
' member of Actualizar_BD_DAO with a matching or near-matching name and returning its result
' untouched. Nothing here keeps state, takes arguments or catches exceptions, so the database
' work, the meaning of True and False and any error all come from the DAO side. The class is
' declared Partial, so other files can add members to the same class. No order is imposed between
' steps here, so any dependency between a table step and a column step on that table has to be
' kept by whoever calls them.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Partial Public Class Actualizar_BD_BL

#Region "Version_1_0"
    ''' <summary>
    ''' Table steps and column steps share one shape: no parameters, so which connection or database
    ''' gets altered is decided entirely inside the DAO, and this layer cannot redirect it.
    ''' </summary>
    Public Shared Function Tabla_Add_Sys_Menus() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Sys_Menus()
    End Function

    ''' <summary>
    ''' The Boolean is passed through as is and this layer never inspects it, so a caller running
    ''' several steps must test each result itself to decide whether to stop or continue.
    ''' </summary>
    Public Shared Function Campo_Add_IdAnexo_Detalle_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Detalle_Provision()
    End Function

    ''' <summary>
    ''' With no Try block here, an exception raised inside the DAO reaches the caller directly
    ''' rather than turning into False, so callers must be ready for both a False result and a
    ''' thrown error.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_NoExtorno_Libro_Contable() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_NoExtorno_Libro_Contable()
    End Function

    ''' <summary>
    ''' Responsable, Revisa and Aprueba on Voucher_Egresos_Empresas are three independent wrappers;
    ''' each calls only its own DAO member, so adding all three columns takes all three calls.
    ''' </summary>
    Public Shared Function Campo_Add_Responsable_Voucher_Egresos_Empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Responsable_Voucher_Egresos_Empresas()
    End Function

    Public Shared Function Campo_Add_Revisa_Voucher_Egresos_Empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Revisa_Voucher_Egresos_Empresas()
    End Function

    Public Shared Function Campo_Add_Aprueba_Voucher_Egresos_Empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Aprueba_Voucher_Egresos_Empresas()
    End Function

    ''' <summary>
    ''' Soles and Dolares rounding steps come in pairs, here for Detallle_Chequera_Item and further
    ''' down for Detallle_Provision, one wrapper per currency. The spelling Detallle must match the
    ''' DAO member letter for letter, apart from case, or the call will not compile.
    ''' </summary>
    Public Shared Function Campo_Add_Redondeo_Soles_Detallle_Chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Redondeo_Soles_Detallle_Chequera_Item()
    End Function

    Public Shared Function Campo_Add_Redondeo_Dolares_Detallle_Chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Redondeo_Dolares_Detallle_Chequera_Item()
    End Function

    ''' <summary>
    ''' The IdAnexo steps each target a different table through their own wrapper. Adding the same
    ''' column to another table means writing a new DAO member and a matching wrapper, because none
    ''' of these is parameterised by table.
    ''' </summary>
    Public Shared Function Campo_Add_IdAnexo_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Movimiento_Cuenta_Banco_Detalle()
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Detalle_Chequera_Item()
    End Function

    Public Shared Function Campo_Add_IdAnexo_Financiamiento_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Financiamiento_Detalle()
    End Function

    Public Shared Function Campo_Add_Redondeo_Soles_Detallle_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Redondeo_Soles_Detallle_Provision()
    End Function

    Public Shared Function Campo_Add_Redondeo_Dolares_Detallle_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Redondeo_Dolares_Detallle_Provision()
    End Function

    ''' <summary>
    ''' Each call is resolved at compile time against Actualizar_BD_DAO, so renaming the wrapper or
    ''' its DAO member without changing the other breaks the build.
    ''' </summary>
    Public Shared Function Campo_Add_IdTransaccion_Detalle_Chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdTransaccion_Detalle_Chequera_Item()
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Movimiento_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdLiquidacion_Movimiento_Documento()
    End Function

    Public Shared Function Campo_Add_IdFinanciamiento_Movimiento_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdFinanciamiento_Movimiento_Documento()
    End Function

    Public Shared Function Campo_Add_Secuencia_Movimiento_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Secuencia_Movimiento_Documento()
    End Function

    ''' <summary>
    ''' IdLiquidacion, IdFinanciamiento, Secuencia and IdEmpresa for Movimiento_Documento sit
    ''' together here, and more Movimiento_Documento steps appear later in the region; each wrapper
    ''' calls nothing but its own DAO member.
    ''' </summary>
    Public Shared Function Campo_Add_IdEmpresa_Movimiento_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Movimiento_Documento()
    End Function

    Public Shared Function Campo_Add_Centro_Costo_Documentos_Recepcion_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Centro_Costo_Documentos_Recepcion_Cabecera()
    End Function

    ''' <summary>
    ''' Detalle_Caja_Banco and Detalle_Caja_Banco_Item each get their own IdEmpresa, IdPersona and
    ''' Tipo_Persona steps. Calling the Detalle_Caja_Banco wrapper does not call the _Item one, so
    ''' both must run when both tables need the column.
    ''' </summary>
    Public Shared Function Campo_Add_IdEmpresa_Detalle_Caja_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Detalle_Caja_Banco()
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Caja_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_Caja_Banco()
    End Function

    Public Shared Function Campo_Add_IdVoucher_Detalle_Caja_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdVoucher_Detalle_Caja_Banco()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Caja_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_Caja_Banco()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Detalle_Caja_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Detalle_Caja_Banco()
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Detalle_Caja_Banco_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Detalle_Caja_Banco_Item()
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Caja_Banco_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_Caja_Banco_Item()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Caja_Banco_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_Caja_Banco_Item()
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Caja_Banco_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Detalle_Caja_Banco_Item()
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Caja_Banco_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Caja_Banco_Item()
    End Function

    ''' <summary>
    ''' The pairings differ per column: IdProyecto has a step only for Detalle_Caja_Banco, while the
    ''' IdAnexo step that follows has one only for Detalle_Caja_Banco_Item.
    ''' </summary>
    Public Shared Function Campo_Add_IdProyecto_Detalle_Caja_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProyecto_Detalle_Caja_Banco()
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Caja_Banco_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Detalle_Caja_Banco_Item()
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Movimiento_Cuenta_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdLiquidacion_Movimiento_Cuenta_Banco()
    End Function

    Public Shared Function Campo_Add_Ingreso_Liquidaciones_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Ingreso_Liquidaciones_Detalle()
    End Function

    Public Shared Function Campo_Add_IdAnexo_Liquidaciones_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Liquidaciones_Detalle()
    End Function

    Public Shared Function Campo_Add_Tope_Detraccion_Sunat_Detracciones_Tipo_Bien_Servicio() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tope_Detraccion_Sunat_Detracciones_Tipo_Bien_Servicio()
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_CentroCosto_Destino_Contable() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Estado_CentroCosto_Destino_Contable()
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detallle_Compensaciones() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAnexo_Detallle_Compensaciones()
    End Function

    ''' <summary>
    ''' Like every wrapper in the region, this is a single Return of the DAO call, so the value
    ''' callers see is exactly what the DAO produced.
    ''' </summary>
    Public Shared Function Campo_Add_IdVoucher_Anulado_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdVoucher_Anulado_Cabecera_Provision()
    End Function

    ''' <summary>
    ''' The public name ends in categorias, but the DAO member it calls ends in categoria. A text
    ''' search for one name will not find the other, so a rename has to touch both. The Familia and
    ''' familia difference does not matter, because Visual Basic ignores case when binding.
    ''' </summary>
    Public Shared Function Campo_Add_comprador_Familia_categorias() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_comprador_familia_categoria()
    End Function
    ''' <summary>
    ''' Lineas and sublineas keep the same suffix on both sides, unlike categorias above. Only
    ''' letter case differs, and Visual Basic ignores that when resolving the call.
    ''' </summary>
    Public Shared Function Campo_Add_comprador_Familia_lineas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_comprador_familia_lineas()
    End Function
    Public Shared Function Campo_Add_comprador_Familia_sublineas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_comprador_familia_sublineas()
    End Function
    Public Shared Function Campo_Add_iddistribucion_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_iddistribucion_cabecera_documento()
    End Function
    ''' <summary>
    ''' The same flag is applied through two wrappers, one for M_PARAMETRO_PUNTOVENTA and one for
    ''' M_PARAMETROS; running one does not run the other.
    ''' </summary>
    Public Shared Function Campo_Add_flag_replicar_clientes_sedecentral_M_PARAMETRO_PUNTOVENTA() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_flag_replicar_clientes_sedecentral_M_PARAMETRO_PUNTOVENTA()
    End Function
    Public Shared Function Campo_Add_flag_replicar_clientes_sedecentral_M_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_flag_replicar_clientes_sedecentral_M_PARAMETROS()
    End Function
    Public Shared Function Campo_Add_idsolicitud_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_idsolicitud_detalle_kardex()
    End Function
    ''' <summary>
    ''' The compras_solicitud_cabecera steps from here through area_trabajo each forward to a
    ''' same-named DAO member. Because they are separate, each can be applied and its Boolean
    ''' checked on its own.
    ''' </summary>
    Public Shared Function Campo_Add_codigo_moneda_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_codigo_moneda_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_usuario_creacion_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_usuario_creacion_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_usuario_aprobacion_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_usuario_aprobacion_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_numero_solicitud_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_numero_solicitud_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_tipo_cambio_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_tipo_cambio_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_titulo_uso_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_titulo_uso_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_area_trabajo_compras_solicitud_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_area_trabajo_compras_solicitud_cabecera()
    End Function
    Public Shared Function Campo_Add_importe_total_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_importe_total_compras_solicitud_detalle()
    End Function
    Public Shared Function Campo_Add_idalmacen_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_idalmacen_compras_solicitud_detalle()
    End Function

    ''' <summary>
    ''' The compras_solicitud_detalle steps continue here with centro_costo, fecha_entrega and
    ''' codigo_estado. Later steps for the same table (cantidad_atendida_solicitud,
    ''' cantidad_proforma, secuencia, partida) are spread further down the region.
    ''' </summary>
    Public Shared Function Campo_Add_centro_costo_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_centro_costo_compras_solicitud_detalle()
    End Function
    Public Shared Function Campo_Add_fecha_entrega_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_fecha_entrega_compras_solicitud_detalle()
    End Function
    Public Shared Function Campo_Add_codigo_estado_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_codigo_estado_compras_solicitud_detalle()
    End Function
    ''' <summary>
    ''' The public name says orden_solicitud_detalle, but the DAO member it calls is
    ''' Campo_Add_idalmacen_compras_orden_detalle, so tracing this step by table name means
    ''' searching for both spellings.
    ''' </summary>
    Public Shared Function Campo_Add_idalmacen_orden_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_idalmacen_compras_orden_detalle()
    End Function
    Public Shared Function Campo_Add_deadline_compras_proforma_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_deadline_compras_proforma_cabecera()
    End Function
    Public Shared Function Campo_Add_lugar_entrega_compras_proforma_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_lugar_entrega_compras_proforma_cabecera()
    End Function
    ''' <summary>
    ''' Steps for m_personas are scattered across the region: codigo_forpag here, with idsucursal
    ''' and direccion_entrega later. Finding every column step for one table means searching the
    ''' whole region, not one block.
    ''' </summary>
    Public Shared Function Campo_Add_codigo_forpag_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_codigo_forpag_m_personas()
    End Function
    ''' <summary>
    ''' idsolidictud is spelled identically in the wrapper and in the DAO member, and the call binds
    ''' only because the two names match apart from case.
    ''' </summary>
    Public Shared Function Campo_Add_idsolidictud_compras_proforma_proveedor_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_idsolidictud_compras_proforma_proveedor_detalle()
    End Function
    Public Shared Function Campo_Add_ciudad_m_personas_contacto() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_ciudad_m_personas_contacto()
    End Function
    Public Shared Function Campo_Add_cantidad_atendida_solicitud_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_cantidad_atendida_solicitud_compras_solicitud_detalle()
    End Function
    Public Shared Function Campo_Add_cantidad_proforma_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_cantidad_proforma_compras_solicitud_detalle()
    End Function
    ''' <summary>
    ''' Cabecera_kardex steps are spread out as well: idmaquinaria and iddistribucion here,
    ''' idkardex_origen a few steps down, and idtransportista, idalmacen_destino and
    ''' idkardex_destino later still.
    ''' </summary>
    Public Shared Function Campo_Add_idmaquinaria_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_idmaquinaria_cabecera_kardex()
    End Function
    Public Shared Function Campo_Add_iddistribucion_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_iddistribucion_cabecera_kardex()
    End Function
    Public Shared Function Campo_Add_codigo_referencia_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_codigo_referencia_productos()
    End Function
    Public Shared Function Campo_Add_flag_planificacion_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_flag_planificacion_productos()
    End Function
    Public Shared Function Campo_Add_idkardex_origen_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_idkardex_origen_cabecera_kardex()
    End Function
    Public Shared Function Campo_Add_flag_permitir_compra_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_flag_permitir_compra_almacenes_movimientos()
    End Function
    ''' <summary>
    ''' From here the prefix is written Campo_add. Visual Basic treats that the same as Campo_Add,
    ''' so a new wrapper whose full name matches an existing one except for case is rejected as a
    ''' duplicate declaration.
    ''' </summary>
    Public Shared Function Campo_add_codigo_botella_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_botella_productos()
    End Function
    Public Shared Function Campo_add_codigo_caja_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_caja_productos()
    End Function
    Public Shared Function Campo_add_flag_retornable_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_retornable_productos()
    End Function
    Public Shared Function Campo_add_factor_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_factor_productos()
    End Function
    Public Shared Function Campo_add_centro_costo_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_centro_costo_m_sucursales()
    End Function
    Public Shared Function Campo_add_idsucursal_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_m_personas()
    End Function
    Public Shared Function Campo_add_flag_comparativo_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_comparativo_compras_orden_cabecera()
    End Function
    Public Shared Function Campo_add_idpersona_clientes_vendedores() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idpersona_clientes_vendedores()
    End Function
    Public Shared Function Campo_add_direccion_entrega_m_personas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_direccion_entrega_m_personas()
    End Function
    ''' <summary>
    ''' iddistribucion has three separate wrappers, for cabecera_documento, cabecera_kardex and this
    ''' one for movimiento_documento; each forwards to a different DAO member.
    ''' </summary>
    Public Shared Function Campo_add_iddistribucion_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_iddistribucion_movimiento_documento()
    End Function
    Public Shared Function Campo_add_flag_retencion_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_retencion_movimiento_documento()
    End Function
    Public Shared Function Campo_add_documento_referencia_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_documento_referencia_movimiento_documento()
    End Function
    Public Shared Function Campo_add_secuencia_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_secuencia_compras_solicitud_detalle()
    End Function
    ''' <summary>
    ''' This acuerdo_proveedor_cabecera column step is declared well before
    ''' Tabla_Add_ACUERDO_PROVEEDOR_CABECERA. Declaration order has no effect on execution, so which
    ''' one runs first is up to the caller.
    ''' </summary>
    Public Shared Function Campo_add_usuario_aprobacion_acuerdo_proveedor_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_usuario_aprobacion_acuerdo_proveedor_cabecera()
    End Function
    Public Shared Function Campo_add_idempresa_m_transportistas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idempresa_m_transportistas()
    End Function
    ''' <summary>
    ''' idlista and idprecio for m_personas_clientes_canal_venta are separate calls, each returning
    ''' its own Boolean with no combined result.
    ''' </summary>
    Public Shared Function Campo_add_idlista_m_personas_clientes_canal_venta() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idlista_m_personas_clientes_canal_venta()
    End Function
    Public Shared Function Campo_add_idprecio_m_personas_clientes_canal_venta() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idprecio_m_personas_clientes_canal_venta()
    End Function
    ''' <summary>
    ''' iddepartamento, latitud and longitud for m_personas_distribucion are three calls, and
    ''' nothing here ties them together. A caller that needs both latitud and longitud must check
    ''' both results.
    ''' </summary>
    Public Shared Function Campo_add_iddepartamento_m_personas_distribucion() As Boolean
        Return Actualizar_BD_DAO.Campo_add_iddepartamento_m_personas_distribucion()
    End Function
    Public Shared Function Campo_add_latitud_m_personas_distribucion() As Boolean
        Return Actualizar_BD_DAO.Campo_add_latitud_m_personas_distribucion()
    End Function
    Public Shared Function Campo_add_longitud_m_personas_distribucion() As Boolean
        Return Actualizar_BD_DAO.Campo_add_longitud_m_personas_distribucion()
    End Function
    ''' <summary>
    ''' This is the only wrapper in the region that forwards to a DAO member named Registro_Insert
    ''' rather than Tabla_Add or Campo_Add. It still behaves like the others and returns the DAO
    ''' result unchanged.
    ''' </summary>
    Public Shared Function Registro_Insert_guia_ingreso_documentos() As Boolean
        Return Actualizar_BD_DAO.Registro_Insert_guia_ingreso_documentos()
    End Function
    ''' <summary>
    ''' Partida steps cover five purchase tables here (solicitud detalle, solicitud detalle
    ''' proforma, proforma comparativo, proforma proveedor and orden detalle), one wrapper each,
    ''' besides the earlier Partida step for Detalle_Caja_Banco_Item.
    ''' </summary>
    Public Shared Function Campo_add_partida_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_partida_compras_solicitud_detalle()
    End Function
    Public Shared Function Campo_add_partida_compras_solicitud_detalle_proforma() As Boolean
        Return Actualizar_BD_DAO.Campo_add_partida_compras_solicitud_detalle_proforma()
    End Function
    Public Shared Function Campo_add_partida_compras_proforma_comparativo_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_partida_compras_proforma_comparativo_detalle()
    End Function
    Public Shared Function Campo_add_partida_compras_proforma_proveedor_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_partida_compras_proforma_proveedor_detalle()
    End Function
    Public Shared Function Campo_add_partida_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_partida_compras_orden_detalle()
    End Function
    ''' <summary>
    ''' Ten wrappers in the region begin with Tabla_Add. The six from here to CLIENTES_CANAL_VENTA
    ''' sit together; Sys_Menus comes at the top, and EMPRESA_USUARIOS and the two ACUERDO_PROVEEDOR
    ''' steps come later.
    ''' </summary>
    Public Shared Function Tabla_Add_COMERCIAL_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMERCIAL_PARAMETROS()
    End Function
    Public Shared Function Tabla_Add_M_PRECIOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_PRECIOS()
    End Function
    ''' <summary>
    ''' LISTA_PRECIOS_CABECERA, _DETALLE and _DETALLE_ITEM are three unchained calls, so any order
    ''' they need between them must be kept by the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_LISTA_PRECIOS_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_LISTA_PRECIOS_CABECERA()
    End Function
    Public Shared Function Tabla_Add_LISTA_PRECIOS_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_LISTA_PRECIOS_DETALLE()
    End Function
    Public Shared Function Tabla_Add_LISTA_PRECIOS_DETALLE_ITEM() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_LISTA_PRECIOS_DETALLE_ITEM()
    End Function
    Public Shared Function Tabla_Add_CLIENTES_CANAL_VENTA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_CLIENTES_CANAL_VENTA()
    End Function
    ''' <summary>
    ''' The two editable flags for lista_precios_cabecera are column steps apart from
    ''' Tabla_Add_LISTA_PRECIOS_CABECERA above; calling the table step does not call them.
    ''' </summary>
    Public Shared Function Campo_add_flag_precio_editable_lista_precios_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_precio_editable_lista_precios_cabecera()
    End Function
    Public Shared Function Campo_add_flag_descuento_editable_lista_precios_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_descuento_editable_lista_precios_cabecera()
    End Function
    Public Shared Function Campo_add_flag_nc_otro_pos_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_nc_otro_pos_movimiento_documento()
    End Function
    ''' <summary>
    ''' The public name includes otro_pos, but the DAO member called is
    ''' Campo_add_gift_card_movimiento_documento without it. Both names have to be kept in mind when
    ''' searching or renaming.
    ''' </summary>
    Public Shared Function Campo_add_gift_card_otro_pos_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_gift_card_movimiento_documento()
    End Function
    Public Shared Function Campo_add_gift_saldo_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_gift_saldo_movimiento_documento()
    End Function
    Public Shared Function Campo_add_gift_fecha_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_gift_fecha_movimiento_documento()
    End Function
    ''' <summary>
    ''' The nc_ steps (documento, fecha, origen), the gift_ steps above and tarjeta_cuotas below
    ''' each reach movimiento_documento through their own DAO member, with no shared helper in this
    ''' layer.
    ''' </summary>
    Public Shared Function Campo_add_nc_documento_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_nc_documento_movimiento_documento()
    End Function
    Public Shared Function Campo_add_nc_fecha_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_nc_fecha_movimiento_documento()
    End Function
    Public Shared Function Campo_add_nc_origen_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_nc_origen_movimiento_documento()
    End Function
    Public Shared Function Campo_add_tarjeta_cuotas_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tarjeta_cuotas_movimiento_documento()
    End Function
    Public Shared Function Campo_add_idtransaccion_referencia_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idtransaccion_referencia_cabecera_documento()
    End Function
    Public Shared Function Campo_add_flag_venta_credito_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_venta_credito_cabecera_documento()
    End Function
    Public Shared Function Campo_add_flag_adelanto_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_adelanto_cabecera_documento()
    End Function
    ''' <summary>
    ''' precio_unitario_real, porc_descuento_real and glosa_descuento make up the detalle_documento
    ''' group. Each returns its own Boolean; this layer does not aggregate them.
    ''' </summary>
    Public Shared Function Campo_add_precio_unitario_real_detalle_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_precio_unitario_real_detalle_documento()
    End Function
    Public Shared Function Campo_add_porc_descuento_real_detalle_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_porc_descuento_real_detalle_documento()
    End Function
    Public Shared Function Campo_add_glosa_descuento_detalle_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_glosa_descuento_detalle_documento()
    End Function
    Public Shared Function Campo_add_idtransportista_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idtransportista_cabecera_kardex()
    End Function
    Public Shared Function Campo_add_importe_transporte_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_importe_transporte_cabecera_documento()
    End Function
    Public Shared Function Campo_add_codigo_gift_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_gift_cabecera_documento()
    End Function
    Public Shared Function Campo_add_idmaquinaria_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idmaquinaria_detalle_kardex()
    End Function
    Public Shared Function Tabla_Add_EMPRESA_USUARIOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_EMPRESA_USUARIOS()
    End Function
    ''' <summary>
    ''' Eight inventarios_orden_distribucion_cabecera steps follow, from caja through cuenta_banco.
    ''' Each is a separate call, and none depends on another within this class.
    ''' </summary>
    Public Shared Function Campo_add_caja_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_caja_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_total_efectivo_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_total_efectivo_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_total_noefectivo_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_total_noefectivo_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_por_rendir_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_por_rendir_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_idmovimiento_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idmovimiento_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_fecha_liquidacion_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_fecha_liquidacion_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_codigo_banco_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_banco_inventarios_orden_distribucion_cabecera()
    End Function
    Public Shared Function Campo_add_cuenta_banco_inventarios_orden_distribucion_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_banco_inventarios_orden_distribucion_cabecera()
    End Function
    ''' <summary>
    ''' The ACUERDO_PROVEEDOR_CABECERA and _DETALLE table steps are independent wrappers, so running
    ''' the cabecera step does not also run the detalle one.
    ''' </summary>
    Public Shared Function Tabla_Add_ACUERDO_PROVEEDOR_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ACUERDO_PROVEEDOR_CABECERA()
    End Function
    Public Shared Function Tabla_Add_ACUERDO_PROVEEDOR_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ACUERDO_PROVEEDOR_DETALLE()
    End Function
    ''' <summary>
    ''' idalmacen_destino and idkardex_destino both target cabecera_kardex but through different DAO
    ''' members, so one can succeed while the other returns False or throws.
    ''' </summary>
    Public Shared Function Campo_add_idalmacen_destino_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idalmacen_destino_cabecera_kardex()
    End Function
    Public Shared Function Campo_add_idkardex_destino_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idkardex_destino_cabecera_kardex()
    End Function
    Public Shared Function Campo_add_flag_itinerante_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_itinerante_almacenes_movimientos()
    End Function
    Public Shared Function Campo_add_idbandeja_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idbandeja_compras_orden_cabecera()
    End Function
    Public Shared Function Campo_add_flag_notaventa_documentos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_notaventa_documentos()
    End Function
    ''' <summary>
    ''' The venta_personal, gift_card and vale flags for m_formapago each have their own wrapper and
    ''' DAO call.
    ''' </summary>
    Public Shared Function Campo_add_flag_venta_personal_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_venta_personal_m_formapago()
    End Function
    Public Shared Function Campo_add_flag_gift_card_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_gift_card_m_formapago()
    End Function
    Public Shared Function Campo_add_flag_vale_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_vale_m_formapago()
    End Function
    ''' <summary>
    ''' Four documentos_series steps follow: idplantilla, flag_predeterminado, cuenta_banco and
    ''' codigo_banco. The banking pair repeats the codigo_banco and cuenta_banco steps used earlier
    ''' for inventarios_orden_distribucion_cabecera.
    ''' </summary>
    Public Shared Function Campo_add_idplantilla_documentos_series() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idplantilla_documentos_series()
    End Function
    Public Shared Function Campo_add_flag_predeterminado_documentos_series() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_predeterminado_documentos_series()
    End Function
    Public Shared Function Campo_add_cuenta_banco_documentos_series() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_banco_documentos_series()
    End Function
    Public Shared Function Campo_add_codigo_banco_documentos_series() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_banco_documentos_series()
    End Function
    ''' <summary>
    ''' movimiento_cuenta_banco gets operacion_banco and anticipo_regularizacion here, in addition
    ''' to the IdLiquidacion step earlier in the region.
    ''' </summary>
    Public Shared Function Campo_add_operacion_banco_movimiento_cuenta_banco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_operacion_banco_movimiento_cuenta_banco()
    End Function
     Public Shared Function Campo_add_anticipo_regularizacion_movimiento_cuenta_banco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_anticipo_regularizacion_movimiento_cuenta_banco()
    End Function
    ''' <summary>
    ''' serie_impresora, serie_documento and numero_actual for m_cuentabanco close the region. A
    ''' step added after them belongs to this class only if placed before End Class.
    ''' </summary>
    Public Shared Function Campo_add_serie_impresora_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_serie_impresora_m_cuentabanco()
    End Function
    Public Shared Function Campo_add_serie_documento_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_serie_documento_m_cuentabanco()
    End Function
    ''' <summary>
    ''' Adding a step means writing the DAO member first, because this call is checked against
    ''' Actualizar_BD_DAO at compile time, just as every other call in the region is.
    ''' </summary>
    Public Shared Function Campo_add_numero_actual_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_numero_actual_m_cuentabanco()
    End Function
#End Region


End Class
