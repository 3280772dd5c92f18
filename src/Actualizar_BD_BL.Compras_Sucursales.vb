' Provides parameterless shared functions, each of which calls the Actualizar_BD_DAO method with
' exactly the same name and returns that method's Boolean result unchanged. The names fall into
' two families: Campo_add_ followed by a column-style name and a table-style suffix, and
' Tabla_Add_ followed by a table-style name. The class keeps no state, and no member calls
' another, so callers can invoke any subset in any order. Any sequencing the database needs, such
' as running a Tabla_Add_ member before a Campo_add_ member with the same suffix, must be arranged
' by the caller. Exceptions thrown inside the DAO are not caught here and reach the caller.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Partial Public Class Actualizar_BD_BL
    ''' <summary>
    ''' Takes no arguments and reads no fields, so repeated calls differ only in what the DAO
    ''' reports. This member and the four after it share the m_cuentabanco suffix, but each is a
    ''' separate call that the caller must invoke on its own.
    ''' </summary>
    Public Shared Function Campo_add_puerto_impresion_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_puerto_impresion_m_cuentabanco()
    End Function

    Public Shared Function Campo_add_flag_touch_panel_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_touch_panel_m_cuentabanco()
    End Function

    ''' <summary>
    ''' Belongs to a cluster of idsucursal members, together with
    ''' Campo_add_idsucursal_documentos_series further down. Nothing here links them, so a caller
    ''' that needs all of them must call each one.
    ''' </summary>
    Public Shared Function Campo_add_idsucursal_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_m_cuentabanco()
    End Function

    Public Shared Function Campo_add_flag_pos_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_pos_m_cuentabanco()
    End Function

    Public Shared Function Campo_add_flag_ticket_m_cuentabanco() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_ticket_m_cuentabanco()
    End Function

    ''' <summary>
    ''' Three members share the SYS_PARAMETROS_COMERCIAL suffix, and
    ''' Tabla_Add_SYS_PARAMETROS_COMERCIAL appears much further down. This class does not call the
    ''' Tabla_Add_ member before these, so the caller must order them if the DAO requires that.
    ''' </summary>
    Public Shared Function Campo_add_flag_tiene_pos_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_tiene_pos_SYS_PARAMETROS_COMERCIAL()
    End Function

    Public Shared Function Campo_add_flag_tiene_ticket_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_tiene_ticket_SYS_PARAMETROS_COMERCIAL()
    End Function


    ''' <summary>
    ''' The blank line before this member has no effect; it is still an independent pass-through
    ''' with the same Boolean contract as its neighbours.
    ''' </summary>
    Public Shared Function Campo_add_flag_numerador_caja_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_numerador_caja_SYS_PARAMETROS_COMERCIAL()
    End Function


    ''' <summary>
    ''' Shares the documentos_series suffix with
    ''' Campo_add_flag_impresion_documento_documentos_series near the end of the class. The two are
    ''' not grouped or sequenced here.
    ''' </summary>
    Public Shared Function Campo_add_idsucursal_documentos_series() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_documentos_series()
    End Function

    ''' <summary>
    ''' First of several m_formapago members spread through the class: flag_cheque here, then
    ''' efectivo, tecla_tajo, notacredito, pagocredito, canje, tarjeta_debito and tarjeta_credito
    ''' further down. A caller that updates that table needs to collect them from several places.
    ''' </summary>
    Public Shared Function Campo_add_flag_cheque_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_cheque_m_formapago()
    End Function

    Public Shared Function Campo_add_nc_saldo_movimiento_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_nc_saldo_movimiento_documento()
    End Function
    ''' <summary>
    ''' Starts the INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA group of idvoucher, idvoucher_liquidacion
    ''' and importe_anticipo. Three more members with that suffix (idmovimiento_cheques,
    ''' cuenta_banco_cheques and codigo_banco_cheques_cheques) come later and are not tied to these.
    ''' </summary>
    Public Shared Function Campo_add_idvoucher_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idvoucher_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
    End Function

    Public Shared Function Campo_add_idvoucher_liquidacion_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idvoucher_liquidacion_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
    End Function

    Public Shared Function Campo_add_importe_anticipo_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_importe_anticipo_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
    End Function

    ''' <summary>
    ''' Four Tabla_Add_APROBACION_ members follow one another here: GRUPO_CABECERA, GRUPO_DETALLE,
    ''' CABECERA and DETALLE. Their placement in the source does not enforce any order at run time;
    ''' only the order in which the caller invokes them counts.
    ''' </summary>
    Public Shared Function Tabla_Add_APROBACION_GRUPO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_APROBACION_GRUPO_CABECERA()
    End Function

    ''' <summary>
    ''' Paired by name with Tabla_Add_APROBACION_GRUPO_CABECERA above. Calling this one alone does
    ''' not trigger the header member.
    ''' </summary>
    Public Shared Function Tabla_Add_APROBACION_GRUPO_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_APROBACION_GRUPO_DETALLE()
    End Function

    Public Shared Function Tabla_Add_APROBACION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_APROBACION_CABECERA()
    End Function

    Public Shared Function Tabla_Add_APROBACION_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_APROBACION_DETALLE()
    End Function

    ''' <summary>
    ''' Tabla_Add_ members return the same kind of Boolean as the Campo_add_ ones, so a caller can
    ''' treat both families alike when it checks results.
    ''' </summary>
    Public Shared Function Tabla_Add_INVENTARIOS_PARAMETROS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_INVENTARIOS_PARAMETROS()
    End Function


    ''' <summary>
    ''' First of the cabecera_kardex members; flag_consignacion, idvendedor and flag_separacion with
    ''' the same suffix appear later and are called separately.
    ''' </summary>
    Public Shared Function Campo_add_idobra_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idobra_cabecera_kardex()
    End Function


    ''' <summary>
    ''' The BANDEJA_APROBACION header and detail members sit next to each other, as the APROBACION
    ''' ones above do. Each is still a lone forwarding call with no link to its partner.
    ''' </summary>
    Public Shared Function Tabla_Add_BANDEJA_APROBACION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_BANDEJA_APROBACION_CABECERA()
    End Function

    Public Shared Function Tabla_Add_BANDEJA_APROBACION_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_BANDEJA_APROBACION_DETALLE()
    End Function


    ''' <summary>
    ''' Related by name to the idmaquinaria members for requerimiento_kardex_detalle and
    ''' compras_orden_detalle, and to Tabla_Add_INVENTARIOS_MAQUINARIAS near the end. None of them
    ''' calls another.
    ''' </summary>
    Public Shared Function Campo_add_flag_maquinaria_productos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_maquinaria_productos()
    End Function

    Public Shared Function Campo_add_idmaquinaria_requerimiento_kardex_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idmaquinaria_requerimiento_kardex_detalle()
    End Function

    ''' <summary>
    ''' Starts the compras_orden_cabecera set, the largest suffix group in this class. Its other
    ''' members are spread throughout: mes_gasto, flag_ppto, titulo_uso, flag_aprobado,
    ''' usuario_aprobacion, area_trabajo, tipo_persona, referencia, importe_descuento_global,
    ''' obs_cerrado, obs_rechazado and obs_atendido.
    ''' </summary>
    Public Shared Function Campo_add_idproyecto_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idproyecto_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' One of several compras_orden_detalle members. Tabla_Add_COMPRAS_ORDEN_DETALLE is declared
    ''' further down, and nothing here makes it run before this call.
    ''' </summary>
    Public Shared Function Campo_add_flag_complementario_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_complementario_compras_orden_detalle()
    End Function

    ''' <summary>
    ''' Campo_add_peso_compras_orden_detalle_centrocosto further down targets the same suffix. A
    ''' caller relying on both must invoke this one first if the DAO expects it.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_ORDEN_DETALLE_CENTROCOSTO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_ORDEN_DETALLE_CENTROCOSTO()
    End Function


    ''' <summary>
    ''' This member and the two after it extend the INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA set
    ''' begun earlier with idvoucher. They form no transaction with those earlier calls.
    ''' </summary>
    Public Shared Function Campo_add_idmovimiento_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idmovimiento_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
    End Function

    Public Shared Function Campo_add_cuenta_banco_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_banco_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
    End Function

    ''' <summary>
    ''' The doubled "cheques" in this name matches the DAO member name exactly. Renaming one side
    ''' without the other breaks compilation.
    ''' </summary>
    Public Shared Function Campo_add_codigo_banco_cheques_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_banco_cheques_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA()
    End Function


    ''' <summary>
    ''' The three cheques_recibidos members (flag_transferido, codigo_banco, cuenta_banco) are
    ''' independent. A False or an exception from one does not stop a caller from invoking the
    ''' others.
    ''' </summary>
    Public Shared Function Campo_add_flag_transferido_cheques_recibidos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_transferido_cheques_recibidos()
    End Function

    Public Shared Function Campo_add_codigo_banco_cheques_recibidos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_banco_cheques_recibidos()
    End Function

    Public Shared Function Campo_add_cuenta_banco_cheques_recibidos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_banco_cheques_recibidos()
    End Function

    Public Shared Function Campo_add_flag_consignacion_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_consignacion_cabecera_kardex()
    End Function

    ''' <summary>
    ''' Two ALMACENES_MOVIMIENTOS members exist, this one and flag_venta_almacenes_movimientos
    ''' further down, each forwarding on its own.
    ''' </summary>
    Public Shared Function Campo_add_flag_consignacion_ALMACENES_MOVIMIENTOS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_consignacion_ALMACENES_MOVIMIENTOS()
    End Function

    ''' <summary>
    ''' Five consecutive detalle_kardex members (porc_descuento, importe_subtotal, importe_impuesto,
    ''' importe_total and flag_inafecto) are separate calls. No member here adds several columns in
    ''' one step.
    ''' </summary>
    Public Shared Function Campo_add_porc_descuento_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_porc_descuento_detalle_kardex()
    End Function

    Public Shared Function Campo_add_importe_subtotal_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_importe_subtotal_detalle_kardex()
    End Function

    Public Shared Function Campo_add_importe_impuesto_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_importe_impuesto_detalle_kardex()
    End Function

    Public Shared Function Campo_add_importe_total_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_importe_total_detalle_kardex()
    End Function

    Public Shared Function Campo_add_flag_inafecto_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_inafecto_detalle_kardex()
    End Function

    ''' <summary>
    ''' Declared after the Campo_add_ members for SYS_PARAMETROS_COMERCIAL, but declaration order
    ''' has no run-time effect. The caller chooses when this runs relative to them.
    ''' </summary>
    Public Shared Function Tabla_Add_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_SYS_PARAMETROS_COMERCIAL()
    End Function

    Public Shared Function Campo_add_flag_consignacion_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_consignacion_cabecera_documento()
    End Function

    ''' <summary>
    ''' Table creators for the ALMACENES_ prefix appear at several points in the class: TOPES here,
    ''' EMPRESAS and USUARIOS later.
    ''' </summary>
    Public Shared Function Tabla_Add_ALMACENES_TOPES() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALMACENES_TOPES()
    End Function

    Public Shared Function Campo_add_mes_gasto_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_mes_gasto_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_cuenta_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_compras_orden_detalle()
    End Function

    ''' <summary>
    ''' Continues the m_formapago set begun with flag_cheque. It, tecla_tajo, notacredito,
    ''' pagocredito, canje and the two tarjeta members are all independent pass-throughs.
    ''' </summary>
    Public Shared Function Campo_add_flag_efectivo_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_efectivo_m_formapago()
    End Function


    Public Shared Function Campo_add_tecla_tajo_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tecla_tajo_m_formapago()
    End Function

    Public Shared Function Campo_add_flag_notacredito_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_notacredito_m_formapago()
    End Function

    Public Shared Function Campo_add_flag_pagocredito_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_pagocredito_m_formapago()
    End Function


    Public Shared Function Campo_add_flag_canje_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_canje_m_formapago()
    End Function

    Public Shared Function Campo_add_flag_tarjeta_debito_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_tarjeta_debito_m_formapago()
    End Function


    Public Shared Function Campo_add_flag_tarjeta_credito_m_formapago() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_tarjeta_credito_m_formapago()
    End Function

    ''' <summary>
    ''' Extends the detalle_kardex set begun earlier. glosa_detalle_detalle_kardex further down also
    ''' belongs to it.
    ''' </summary>
    Public Shared Function Campo_add_idguia_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idguia_detalle_kardex()
    End Function

    Public Shared Function Campo_add_flag_ppto_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_ppto_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' Unlike its neighbours, this name has no compras_ prefix, but it still forwards to the DAO
    ''' member of exactly this name.
    ''' </summary>
    Public Shared Function Campo_add_usuario_aprobador_ppto_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_usuario_aprobador_ppto_orden_cabecera()
    End Function

    ''' <summary>
    ''' Targets the comercial_parametros suffix, which is spelt differently from
    ''' SYS_PARAMETROS_COMERCIAL. The four doc_ members at the end of the class share this suffix.
    ''' </summary>
    Public Shared Function Campo_add_flag_venta_guia_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_venta_guia_comercial_parametros()
    End Function

    ''' <summary>
    ''' Shares the compras_solicitud_detalle suffix with precio_referencial further down. Neither
    ''' member calls Tabla_Add_COMPRAS_SOLICITUD_DETALLE_CENTROCOSTO.
    ''' </summary>
    Public Shared Function Campo_add_cuenta_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_compras_solicitud_detalle()
    End Function

    Public Shared Function Campo_add_constancia_inscripcion_m_transportistas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_constancia_inscripcion_m_transportistas()
    End Function

    Public Shared Function Campo_add_glosa_detalle_detalle_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_glosa_detalle_detalle_kardex()
    End Function

    ''' <summary>
    ''' The three usuario_comprador members cover familia_categorias, familia_lineas and
    ''' familia_sublineas in turn. Each must be called separately.
    ''' </summary>
    Public Shared Function Campo_add_usuario_comprador_familia_categorias() As Boolean
        Return Actualizar_BD_DAO.Campo_add_usuario_comprador_familia_categorias()
    End Function

    Public Shared Function Campo_add_usuario_comprador_familia_lineas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_usuario_comprador_familia_lineas()
    End Function

    Public Shared Function Campo_add_usuario_comprador_familia_sublineas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_usuario_comprador_familia_sublineas()
    End Function

    ''' <summary>
    ''' Two compras_proforma_cabecera members come first, and three Tabla_Add_COMPRAS_PROFORMA_
    ''' members appear later. This class creates no link between the two groups.
    ''' </summary>
    Public Shared Function Campo_add_codigo_forpag_compras_proforma_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_codigo_forpag_compras_proforma_cabecera()
    End Function

    Public Shared Function Campo_add_tiempo_entrega_compras_proforma_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tiempo_entrega_compras_proforma_cabecera()
    End Function

    ''' <summary>
    ''' Campo_add_peso_compras_solicitud_detalle_centrocosto further down uses this table name as
    ''' its suffix. No ordering between them is enforced here.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_SOLICITUD_DETALLE_CENTROCOSTO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_SOLICITUD_DETALLE_CENTROCOSTO()
    End Function

    Public Shared Function Campo_add_titulo_uso_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_titulo_uso_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_flag_aprobado_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_aprobado_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' Declared after several compras_orden_detalle members that come earlier in the class. The
    ''' caller decides whether this runs before them.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_ORDEN_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_ORDEN_DETALLE()
    End Function

    Public Shared Function Campo_add_usuario_aprobacion_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_usuario_aprobacion_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_area_trabajo_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_area_trabajo_compras_orden_cabecera()
    End Function

    Public Shared Function Tabla_Add_ALMACENES_EMPRESAS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALMACENES_EMPRESAS()
    End Function

    Public Shared Function Campo_add_tipo_persona_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_persona_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_referencia_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_referencia_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_importe_descuento_global_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_importe_descuento_global_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' Each Tabla_Add_ member stands alone, so this one can be invoked without any of the
    ''' compras_orden members.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_HISTORIAL_PRECIOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_HISTORIAL_PRECIOS()
    End Function

    ''' <summary>
    ''' Campo_add_responsable_separaciones_cabecera and Tabla_Add_SEPARACIONES_DESPACHO further down
    ''' use the same SEPARACIONES prefix. None of them is called from here.
    ''' </summary>
    Public Shared Function Tabla_Add_SEPARACIONES_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_SEPARACIONES_CABECERA()
    End Function

    ''' <summary>
    ''' Targets the aprobacion_grupo_cabecera suffix, as does flag_solicitud further down.
    ''' Tabla_Add_APROBACION_GRUPO_CABECERA is not invoked by either.
    ''' </summary>
    Public Shared Function Campo_add_flag_ppto_aprobacion_grupo_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_ppto_aprobacion_grupo_cabecera()
    End Function

    Public Shared Function Campo_add_numero_solicitud_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_numero_solicitud_compras_orden_detalle()
    End Function

    Public Shared Function Campo_add_idmaquinaria_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idmaquinaria_compras_orden_detalle()
    End Function

    Public Shared Function Campo_add_precio_referencial_compras_solicitud_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_precio_referencial_compras_solicitud_detalle()
    End Function

    ''' <summary>
    ''' Starts three consecutive COMPRAS_PROFORMA table members: LUGAR_ENTREGA, then
    ''' COMPARATIVO_CABECERA and COMPARATIVO_DETALLE.
    ''' </summary>
    Public Shared Function Tabla_Add_COMPRAS_PROFORMA_LUGAR_ENTREGA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_PROFORMA_LUGAR_ENTREGA()
    End Function

    Public Shared Function Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_CABECERA()
    End Function

    Public Shared Function Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_DETALLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_DETALLE()
    End Function

    ''' <summary>
    ''' The suffix carries a _distribucion ending, so it is distinct from the
    ''' compras_solicitud_detalle members elsewhere.
    ''' </summary>
    Public Shared Function Campo_add_idcentrogestion_compras_solicitud_detalle_distribucion() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcentrogestion_compras_solicitud_detalle_distribucion()
    End Function

    Public Shared Function Campo_add_flag_venta_almacenes_movimientos() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_venta_almacenes_movimientos()
    End Function

    Public Shared Function Campo_add_responsable_separaciones_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_responsable_separaciones_cabecera()
    End Function

    ''' <summary>
    ''' Begins six requerimiento_kardex_cabecera members: flag_recepcionado, idproyecto,
    ''' flag_rechazado, tipo_persona, obs_aprobado and obs_recepcionado. They follow one another but
    ''' run only when each is called.
    ''' </summary>
    Public Shared Function Campo_add_flag_recepcionado_requerimiento_kardex_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_recepcionado_requerimiento_kardex_cabecera()
    End Function

    Public Shared Function Campo_add_idproyecto_requerimiento_kardex_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idproyecto_requerimiento_kardex_cabecera()
    End Function

    Public Shared Function Campo_add_flag_rechazado_requerimiento_kardex_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_rechazado_requerimiento_kardex_cabecera()
    End Function

    Public Shared Function Campo_add_tipo_persona_requerimiento_kardex_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_tipo_persona_requerimiento_kardex_cabecera()
    End Function

    Public Shared Function Campo_add_obs_aprobado_requerimiento_kardex_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_obs_aprobado_requerimiento_kardex_cabecera()
    End Function

    Public Shared Function Campo_add_obs_recepcionado_requerimiento_kardex_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_obs_recepcionado_requerimiento_kardex_cabecera()
    End Function

    Public Shared Function Campo_add_idvendedor_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idvendedor_cabecera_kardex()
    End Function

    Public Shared Function Campo_add_peso_compras_orden_detalle_centrocosto() As Boolean
        Return Actualizar_BD_DAO.Campo_add_peso_compras_orden_detalle_centrocosto()
    End Function

    ''' <summary>
    ''' The PLAN_CONTABLE members that follow cover FAMILIA_CATEGORIAS, FAMILIA_LINEAS and
    ''' FAMILIA_SUBLINEAS, and only FAMILIA_CATEGORIAS has a Tabla_Add_ member in this class.
    ''' </summary>
    Public Shared Function Tabla_Add_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_peso_compras_solicitud_detalle_centrocosto() As Boolean
        Return Actualizar_BD_DAO.Campo_add_peso_compras_solicitud_detalle_centrocosto()
    End Function

    ''' <summary>
    ''' The gasto and costo pairs below repeat for CATEGORIAS, LINEAS and SUBLINEAS. The compra,
    ''' activo and venta members later repeat the same three-way pattern.
    ''' </summary>
    Public Shared Function Campo_add_cuenta_gasto_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_gasto_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_costo_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_costo_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_gasto_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_gasto_FAMILIA_LINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_costo_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_costo_FAMILIA_LINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_gasto_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_gasto_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_costo_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_costo_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_flag_solicitud_aprobacion_grupo_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_solicitud_aprobacion_grupo_cabecera()
    End Function

    Public Shared Function Campo_add_obs_cerrado_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_obs_cerrado_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_cuenta_compra_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_compra_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_activo_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_activo_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_compra_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_compra_FAMILIA_LINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_activo_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_activo_FAMILIA_LINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_compra_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_compra_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_activo_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_activo_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_venta_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_venta_FAMILIA_CATEGORIAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_venta_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_venta_FAMILIA_LINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_cuenta_venta_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cuenta_venta_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    ''' <summary>
    ''' idcategoria appears for LINEAS and SUBLINEAS, and idlinea for SUBLINEAS only. These names
    ''' follow the categoria, linea, sublinea hierarchy, with no foreign-key logic in this layer.
    ''' </summary>
    Public Shared Function Campo_add_idcategoria_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcategoria_FAMILIA_LINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_idcategoria_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idcategoria_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    Public Shared Function Campo_add_idlinea_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idlinea_FAMILIA_SUBLINEAS_PLAN_CONTABLE()
    End Function

    ''' <summary>
    ''' The two cantidad_atendida members (solicitud and proforma) and fecha_entrega close out the
    ''' compras_orden_detalle set.
    ''' </summary>
    Public Shared Function Campo_add_cantidad_atendida_solicitud_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cantidad_atendida_solicitud_compras_orden_detalle()
    End Function

    Public Shared Function Campo_add_cantidad_atendida_proforma_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_cantidad_atendida_proforma_compras_orden_detalle()
    End Function

    Public Shared Function Campo_add_fecha_entrega_compras_orden_detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_add_fecha_entrega_compras_orden_detalle()
    End Function

    Public Shared Function Tabla_Add_ALMACENES_USUARIOS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_ALMACENES_USUARIOS()
    End Function

    ''' <summary>
    ''' Shares its name root with the idmaquinaria and flag_maquinaria members earlier in the class,
    ''' none of which calls it.
    ''' </summary>
    Public Shared Function Tabla_Add_INVENTARIOS_MAQUINARIAS() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_INVENTARIOS_MAQUINARIAS()
    End Function

    Public Shared Function Campo_add_flag_impresion_documento_documentos_series() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_impresion_documento_documentos_series()
    End Function

    ''' <summary>
    ''' Starts twelve consecutive m_sucursales members, from IDEMPRESA to TIPO_NEGOCIO. Their
    ''' uppercase column names are passed through unchanged as part of the DAO method names.
    ''' </summary>
    Public Shared Function Campo_add_IDEMPRESA_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDEMPRESA_m_sucursales()
    End Function

    Public Shared Function Campo_add_NOMBRE_TIENDA_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_NOMBRE_TIENDA_m_sucursales()
    End Function

    Public Shared Function Campo_add_GIRO_RUBRO_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_GIRO_RUBRO_m_sucursales()
    End Function

    Public Shared Function Campo_add_DIRECCION1_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_DIRECCION1_m_sucursales()
    End Function

    Public Shared Function Campo_add_DIRECCION2_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_DIRECCION2_m_sucursales()
    End Function

    Public Shared Function Campo_add_TELEFONO_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_TELEFONO_m_sucursales()
    End Function

    Public Shared Function Campo_add_IDALMACEN_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDALMACEN_m_sucursales()
    End Function

    Public Shared Function Campo_add_IDLISTA_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDLISTA_m_sucursales()
    End Function

    Public Shared Function Campo_add_IDPRECIO_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDPRECIO_m_sucursales()
    End Function

    Public Shared Function Campo_add_IDCANAL_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDCANAL_m_sucursales()
    End Function

    ''' <summary>
    ''' PUERTO_TICKETERA is one of two printer-port names in the class, the other being
    ''' puerto_impresion for m_cuentabanco at the top. The two target different suffixes.
    ''' </summary>
    Public Shared Function Campo_add_PUERTO_TICKETERA_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_PUERTO_TICKETERA_m_sucursales()
    End Function

    Public Shared Function Campo_add_TIPO_NEGOCIO_m_sucursales() As Boolean
        Return Actualizar_BD_DAO.Campo_add_TIPO_NEGOCIO_m_sucursales()
    End Function

    Public Shared Function Tabla_Add_SEPARACIONES_DESPACHO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_SEPARACIONES_DESPACHO()
    End Function

    Public Shared Function Campo_add_flag_separacion_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_flag_separacion_cabecera_kardex()
    End Function

    Public Shared Function Campo_add_obs_rechazado_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_obs_rechazado_compras_orden_cabecera()
    End Function

    Public Shared Function Campo_add_obs_atendido_compras_orden_cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_add_obs_atendido_compras_orden_cabecera()
    End Function

    ''' <summary>
    ''' The last four members target comercial_parametros and come in pairs: ticket and manual for
    ''' boleta, then ticket and manual for factura. Each returns only its own DAO result.
    ''' </summary>
    Public Shared Function Campo_add_doc_ticket_boleta_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_ticket_boleta_comercial_parametros()
    End Function

    Public Shared Function Campo_add_doc_boleta_manual_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_boleta_manual_comercial_parametros()
    End Function

    Public Shared Function Campo_add_doc_ticket_factura_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_ticket_factura_comercial_parametros()
    End Function

    Public Shared Function Campo_add_doc_factura_manual_comercial_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_doc_factura_manual_comercial_parametros()
    End Function

End Class
