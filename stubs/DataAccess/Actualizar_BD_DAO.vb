' Stand-in for the data tier: Actualizar_BD_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Actualizar_BD_DAO

    Public Shared Function actualiza_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_ABREVIADO_M_AREA_TRABAJO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Abreviado_M_Familia_Categorias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Actualizacion_Sys_Credencial() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Adelanto_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Analitico_Contable_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Anexo_Obligatorio_Plan_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Anio_Afiliado_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_anticipo_regularizacion_movimiento_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Aprueba_Programacion_Pagos_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Aprueba_Voucher_Egresos_Empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_area_trabajo_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_area_trabajo_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_area_trabajo_equivalencia_m_area_trabajo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Autorizacion_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_BANCO_CHEQUE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_caja_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cantidad_Aprobada_Compras_Proforma_Proveedor_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cantidad_Atendida_Compras_Solicitud_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cantidad_Atendida_Orden_Compra_Detallle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cantidad_atendida_proforma_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cantidad_Atendida_Requerimiento_Detallle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cantidad_atendida_solicitud_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_cantidad_atendida_solicitud_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_cantidad_proforma_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cantidad_Proforma_Compras_Solicitud_Detalle_Proforma() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cantidad_Proforma_Solicitud_Compras_Solicitud_Detalle_Proforma() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CCI_PROVEEDORES_m_personas_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_centro_costo_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Centro_Costo_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_centro_costo_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_centro_costo_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Centro_Costo_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cheque_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cheque_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cheque_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cheque_Dias_M_Forma_PagoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cheque_Item_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_ciudad_m_personas_contacto() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Clave_M_Mozos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Adelanto_Separacion_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Alumno_M_Admision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Banco_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_banco_cheques_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_banco_cheques_recibidos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Banco_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_banco_documentos_series() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_banco_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Banco_Ref_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_botella_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_caja_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Caja_Banco_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Detraccion_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Detraccion_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CODIGO_DOCUMENTO_ALMACEN_DOCUMENTOS_MOTIVOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_documento_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Documento_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Documento_Movimiento_Documento_Separacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Equivalente_M_Partidas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Area_Trabajo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_CentroCosto_Destino_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_codigo_estado_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Libro_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Libro_Contable_Automatico() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Matricula_Curso() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_M_CuentaBanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_M_CuentaBanco_Cuenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_M_Partidas_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Plan_Contable_Cuenta_Automatica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_estado_puntos_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CODIGO_ESTADO_puntos_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_forpag_compras_proforma_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_codigo_forpag_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_gift_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_insumos_linea_proveedor_productos_ficha_tecnica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Inventario_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CODIGO_LIBRO_CONSUMO_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CODIGO_MARCA_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Moneda_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Moneda_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CODIGO_MONEDA_CHEQUE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_codigo_moneda_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Moneda_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CODIGO_MOTIVO_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Movimiento_Caja_Movimiento_Documento_Separacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Movimiento_Caja_Ref_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Movimiento_Sep_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_codigo_producto_importaciones_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Producto_Productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Programacion_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Proyecto_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Recepcion_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_codigo_referencia_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Sucursal_M_Sede_Central() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Transaccion_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Transaccion_Ref_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Transferencia_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Ubicacion_M_Familia_Categorias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Usuario_M_Mozos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Codigo_Voucher_Egreso_Detalle_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Columnas_Etiqueta_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_comision_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_comprador_familia_categoria() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_comprador_familia_lineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_comprador_familia_sublineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_constancia_inscripcion_m_transportistas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_costo_ajusteD_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_costo_ajuste_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_activo_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_activo_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_activo_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CUENTA_ACTIVO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_activo_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cuenta_Banco_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_banco_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_banco_cheques_recibidos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cuenta_Banco_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_banco_documentos_series() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_banco_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cuenta_Banco_Ref_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_compra_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_compra_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_compra_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CUENTA_CONSUMO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_costo_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_costo_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_costo_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CUENTA_COSTO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_costo_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cuenta_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_gasto_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_gasto_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_gasto_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_CUENTA_GASTO_M_TIPO_PRODUCTO_CUENTA_ANIO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_gasto_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Cuenta_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_venta_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_venta_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cuenta_venta_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_cumpleanio_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_deadline_compras_proforma_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_DESCUENTO_IMPORTE_ALMACEN_pedido_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Dias_Antes_Onomastico_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Dias_Despues_Onomastico_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_DIAS_VENCIMIENTO_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_DIRECCION1_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_DIRECCION2_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_direccion_entrega_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Documento_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Documento_Movimiento_Documento_Separacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_documento_referencia_compras_proforma_proveedor() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_documento_referencia_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_boleta_manual_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_factura_manual_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_notacredito_manual_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_notaventa_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_ticket_boleta_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_ticket_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_ticket_factura_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_doc_ticket_notacredito_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_DTC_Detallle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_DTC_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_DTC_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_EMail_Sys_Usuarios() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Entrega_Programacion_Pagos_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_factor_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_fecha_bloqueo_almacenes() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_BLOQUEO_PERIODO_INVENTARIOS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_CADUCIDAD_vales_consumo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_COBRANZA_CHEQUE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_fecha_cobranza_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Fecha_Compras_Proforma_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_EMISION_CHEQUE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_EMISION_vales_consumo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_fecha_entrega_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_fecha_entrega_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_FIN_PROMOCION_LIQUIDACIONES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Fecha_Inicio_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_fecha_liquidacion_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_PUERTO_importaciones_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FECHA_VENCIMIENTO_ALMACENAJE_importaciones_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_fecha_vencimiento_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_filtro_partidas_inventarios_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Actualiza_Precio_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_acuerdo_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_adelanto_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Afecta_Inventario_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_AGENTE_PERCEPCION_EMPRESAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Agente_Retencion_Empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_almacen_consignacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_APLICADO_vales_consumo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_aprobado_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_APROBADO_pedido_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_ASIENTO_CONSUMO_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_ATIENDE_OC_COMPLETO_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_AUTOMATICO_vales_consumo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_BLOQUEAR_PERIODO_INVENTARIOS_PAREMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_cambio_codigo_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Cancelado_Detraccion_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_canje_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_CD_ALMACENES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_CHEQUE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_cheque_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Cheque_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_colas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_comparativo_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_complementario_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_COMPRAS_M_PERSONAS_CONTACTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_COMPRAS_m_personas_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_consignacion_ALMACENES_MOVIMIENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_consignacion_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_consignacion_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Consignacion_Sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_CONTRA_OD_documentos_motivos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_CONTRA_PEDIDO_DOCUMENTOS_MOTIVOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_CONTROL_STOCK_M_PERSONAS_LOCAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_CTS_m_personas_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_cuentacontableoc_COMPRAS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_cuentacontablesc_COMPRAS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Ddelivery_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_descuento_editable_lista_precios_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Detraccion_M_Partidas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Detraccion_M_Personas_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_disponible_m_area_trabajo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_doc_referencia_entrada_oc_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_donacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Dscto_Precio_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_DSCTO_PREFERENCIAL_DETALLE_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_dscto_primera_compra_TARJETA_TIPO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_EDITAR_FECHA_ENTRADA_OC_INVENTARIOS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_efectivo_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Elige_Proyecto_Sys_Usuarios() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Enviado_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_enviado_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_ESTABLECIMIENTO_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_FACTURADO_LIQUIDACION_CONSIGNACION_TORTEVEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Fast_Food_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_FECHA_NAC_M_PERSONAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_filtro_proyecto_entrada_oc_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Fondo_Garantia_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Fondo_Garantia_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_frecuencia_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_gift_card_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Gift_Card_M_Forma_PagoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Gift_Card_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Gift_Card_No_BV_FT_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_GRAN_COMPRADOR_EMPRESAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Igv_Diferido_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_impresion_documento_documentos_series() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_inafecto_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_inventario_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_items_con_stock_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_itinerante_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_MAILING_M_PERSONAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_maquinaria_inventarios_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_maquinaria_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Migrado_Plan_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Mostrar_Fondo_Garantia_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Mostrar_Imagen_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_nc_otro_pos_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_NoExtorno_Libro_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_NoIGV_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_NoMailing_M_Auxiliares() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_notacredito_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_notacredito_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_notadebito_documentos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_notaventa_documentos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_no_kardex_contable_almacenes() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_No_Ticket_FT_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_No_Ticket_NC_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_numerador_caja_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Obra_M_Partidas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_OPago_Documentos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_pagocredito_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Pago_Masivo_M_CuentaBanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PAGO_PUNTOS_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_partidaoc_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_partidasc_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_partidas_inventarios_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PARTIDA_CONSUMO_ALMACENES_MOVIMIENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_partida_obra_m_area_trabajo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_permitir_compra_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_permitir_compra_exterior_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_planificacion_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_pos_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_ppto_aprobacion_grupo_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_ppto_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_precio_editable_lista_precios_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PRECIO_IMPONIBLE_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PRECIO_IMPONIBLE_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Predeterminado_Cabecera_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_predeterminado_documentos_series() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PREDISTRIBUIDA_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PROMOCION_DETALLE_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_PROVEEDORES_m_personas_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_proyectooc_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_proyectosc_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_proyecto_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Recepcionado_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Recepcionado_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_recepcionado_requerimiento_kardex_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Rechazado_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Rechazado_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_RECHAZADO_pedido_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_rechazado_requerimiento_kardex_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_REDONDEO_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_replicar_clientes_sedecentral_M_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_flag_replicar_clientes_sedecentral_M_PARAMETRO_PUNTOVENTA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_requiere_aprobacion_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_requiere_costo_ALMACENES_MOVIMIENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_REQUIERE_FRENTE_INVENTARIOS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_REQUIERE_LOTE_ALMACENES_MOVIMIENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_requiere_lote_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Requiere_Proyecto_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Restaurant_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_retencion_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_retornable_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Rretrail_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Saludo_Onomastico_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_secuencia_aprobacion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_separacion_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_solicitud_aprobacion_grupo_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Stock_Cero_Consultas_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Stock_Cero_Consultas_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_tarjeta_credito_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Tarjeta_Credito_M_Forma_PagoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Tarjeta_Credito_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_tarjeta_debito_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Tarjeta_Debito_M_Forma_PagoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_ticket_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_tiene_pos_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_tiene_ticket_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_TITULO_PEDIDO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_touch_panel_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_transferencia_gratuita_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_transferido_cheques_recibidos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_transito_almacenes() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_USUARIO_REFERENCIA2_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_usuario_referencia_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Utilizar_Concepto_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Utilizar_Cuenta_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Utilizar_Partida_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_vale_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_vale_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_venta_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_venta_credito_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Venta_Credito_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_venta_guia_comercial_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_venta_inafecta_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_venta_personal_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_venta_personal_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Flag_Venta_Personal_M_Forma_PagoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_verdetalleap_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_verdetallepe_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_flag_verdetalleps_inventarios_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FLAG_VISIBLE_PRODUCTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_FOLIO_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_gift_card_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_gift_fecha_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_gift_saldo_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_GIRO_RUBRO_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Glosa_Compras_Proforma_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_GLOSA_compras_proforma_proveedor() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_glosa_descuento_detalle_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_glosa_detalle_detalle_despacho() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_glosa_detalle_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_GLosa_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Glosa_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_glosa_proforma_proveedor_compras_proforma_comparativo_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Glosa_Voucher_Egreso_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_ICE_Dolares_Detallle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_ICE_Soles_Detallle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDADJUNTAR_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAlmacen_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAlmacen_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_idalmacen_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_idalmacen_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAlmacen_Consignacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idalmacen_destino_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAlmacen_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDALMACEN_M_PERSONAS_LOCAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDALMACEN_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDALMACEN_ORIGEN_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idalmacen_tmp_detalle_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idalmacen_transferencia_transito_almacenes_movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idalmacen_transito_ALMACENES_MOVIMIENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Caja_Banco_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Financiamiento_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAnexo_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Area_Trabajo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idauditoria_cabecera_despacho() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Documento_Separacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cuenta_Automatica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Detalle_Caja_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Detalle_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Documentos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDAUDITORIA_documentos_motivos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Erp_Acceso() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Erp_Grupos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Erp_Programas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idauditoria_inventarios_maquinarias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Libro_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Libro_Contable_Automatico() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Matricula_Curso() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Movimiento_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Admision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_CajaBanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_CuentaBanco_Cuenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idauditoria_M_DISENO_PROVEEDOR() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Estados() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Familia_Categorias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Familia_Lineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Familia_SubLineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idauditoria_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Forma_PagoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Marcas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Partidas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Partidas_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_TipoIdentidad() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDAUDITORIA_M_TIPO_PRODUCTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Plan_Contable_Cuenta_Automatica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Proforma_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Proforma_Proveedor() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDAUDITORIA_puntos_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDAUDITORIA_SYS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Sys_Usuarios() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Transferencia_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idbandeja_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcalificacion_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDCANAL_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDCARACTERISTICA_FRENTE_ALMACENES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcategoria_almacenes_categorias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcategoria_FAMILIA_LINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcategoria_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcategoria_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcentrogestion_compras_solicitud_detalle_distribucion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idcolor_empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdCompensacion_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdCompensacion_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdCompensacion_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdCompensacion_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdCompensacion_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdCompensacion_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_iddepartamento_m_personas_distribucion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_iddistribucion_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_iddistribucion_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_iddistribucion_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_almacenes_usuarios() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_aprobacion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_aprobacion_compras_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_aprobacion_grupo_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_cabecera_despacho() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_cambio_dinero_caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Detalle_Caja_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Detalle_Caja_Banco_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Detalle_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDEMPRESA_detalle_despacho() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_kardex_valorizado() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDEMPRESA_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_m_transportistas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDEMPRESA_PEDIDO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDEMPRESA_puntos_movimiento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDEMPRESA_puntos_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idempresa_sys_usuarios_empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdFinanciamiento_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdFinanciamiento_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdFinanciamiento_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdFinanciamiento_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idgestor_COMPRAS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDGRUPO_PRODUCTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idguia_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDINVENTARIO_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_iditem_frente_DETALLE_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdKardex_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdKardex_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idkardex_consignacion_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idkardex_destino_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDKARDEX_DETALLE_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdKardex_detalle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_idkardex_origen_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDKARDEX_ORIGEN_TRANSITO_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idkardex_produccion_costos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idlinea_FAMILIA_SUBLINEAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idlinea_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDLIQCONRIPLEY_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDLIQCONRIPLEY_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDLIQUIDACION_DETALLE_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Movimiento_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdLiquidacion_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idlista_m_personas_clientes_canal_venta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDLISTA_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDLOCAL_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDLOCAL_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idlocal_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_idmaquinaria_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idmaquinaria_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idmaquinaria_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idmaquinaria_requerimiento_kardex_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDMODULO_COMPRAS_SOLICITUD_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDMOTIVO_promocion_vale_automatico() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDMOVIMIENTO_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdMovimiento_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idmovimiento_cheques_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdMovimiento_Detalle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDMOVIMIENTO_documentos_motivos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idmovimiento_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idobra_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDOFERTA_PEDIDO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdOrden_Detalle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDOT_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPARAMETRO_puntos_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPEDIDO_DETALLE_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPEDIDO_DETALLE_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPERSONA_CAJERO_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idpersona_clientes_vendedores() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Caja_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Caja_Banco_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Liquidaciones_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Movimiento_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idpersona_M_DISENO_PROVEEDOR() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idpersona_m_insumos_linea_proveedor() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idpersona_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPERSONA_puntos_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPERSONA_puntos_movimiento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPERSONA_REFERENCIA2_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idpersona_referencia_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPersona_Transferencia_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idplantilla_documentos_series() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdPlantilla_M_CajaBanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idprecio_m_personas_clientes_canal_venta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPRECIO_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPROMOCION_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProsision_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Detalle_chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Movimiento_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProvision_Ref_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idproyecto_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDPROYECTO_COMPRAS_ORDEN_DETALLES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idproyecto_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Detalle_Caja_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Detalle_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Liquidaciones_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdProyecto_Movimiento_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idproyecto_requerimiento_kardex_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdRequerimiento_Detallle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_idsolicitud_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_idsolidictud_compras_proforma_proveedor_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsublinea_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_documentos_series() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_fiscal_empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_m_punto_emision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDSUCURSAL_puntos_movimiento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_referencia_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idsucursal_tmp_detalle_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTipoAnexo_Plan_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IDTIPOCOLA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idtipotarjeta_puntos_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDTRANSACCION_DETALLE_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idtransaccion_movimiento_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDTRANSACCION_NOTACREDITO_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Origen_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idtransaccion_percepcion_detalle_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDTRANSACCION_puntos_movimiento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idtransaccion_referencia_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDTRANSACCION_vales_consumo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idtransformacion_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idtransportista_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDVALE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVendedor_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idvendedor_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Anulado_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDVOUCHER_CABECERA_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IDVOUCHER_COBRANZA_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Detalle_Caja_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Detalle_Chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idvoucher_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_idvoucher_liquidacion_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Movimiento_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_IdVoucher_Transferencia_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Id_Color_M_Estados() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Igv_Adelantado_Cabecera_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_imagen_m_forma_pagoventa() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_anticipo_INVENTARIOS_ORDEN_DISTRIBUCION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IMPORTE_AVANCE_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_descuento_global_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_impuesto_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Importe_Liquidaciones_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_percepcion_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IMPORTE_PERCEPCION_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_retencion_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_subtotal_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_IMPORTE_TOTAL_compras_proforma_proveedor() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_importe_total_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_total_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_importe_transporte_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_impresoras_impresoras() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ingreso_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_latitud_m_personas_distribucion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_logo_empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_longitud_m_personas_distribucion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_lugar_entrega_compras_proforma_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Mes_Afiliado_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_mes_gasto_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_minicodigo_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_MODO_IMPRESION_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_modo_impresion_cabecera_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Movimiento_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_movimiento_cuenta_banco_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_nc_documento_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_nc_fecha_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_nc_origen_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_nc_saldo_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Dolares_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Dolares_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Soles_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Neto_Pagar_Soles_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Nextel_M_Auxiliares() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_NOMBRE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Nombre_Comercial_M_Personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_NOMBRE_TARJETA_puntos_parametros() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_NOMBRE_TIENDA_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Numeracion_Proyecto_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_numero_actual_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_NUMERO_CHEQUE_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_numero_contenedor_importaciones_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_NUMERO_DUA_IMPORTACIONES_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Numero_Establecimiento_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_numero_hbl_importaciones_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Numero_Punto_Emision_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_numero_solicitud_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_numero_solicitud_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_OBSERVACION_DOCUMENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_observacion_productos_ficha_tecnica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Aprobado_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Aprobado_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Aprobado_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_obs_aprobado_requerimiento_kardex_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_obs_atendido_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_obs_cerrado_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Compras_Proforma_Proveedor_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_OBS_PEDIDO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Procesado_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Recepcionado_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Recepcionado_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_obs_recepcionado_requerimiento_kardex_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_obs_rechazado_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Rechazado_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_Rechazado_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_ReEnviado_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Obs_ReEnviado_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_operacion_banco_movimiento_cuenta_banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_partida_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_partida_compras_proforma_comparativo_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_partida_compras_proforma_proveedor_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_partida_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_partida_compras_solicitud_detalle_proforma() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Caja_Banco_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Partida_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_PASS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_PESO_BRUTO_PRODUCTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_peso_compras_orden_detalle_centrocosto() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_peso_compras_solicitud_detalle_centrocosto() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Placa_Afiliado_Detalle_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_PORCENTAJE_AVANCE_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_porc_descuento_detalle_kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_porc_descuento_real_detalle_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_porc_percepcion_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Porc_Renta_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_porc_retencion_COMPRAS_ORDEN_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_por_rendir_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_precio_referencial_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_PRECIO_TITULO_PEDIDO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_precio_unitario_real_detalle_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_puerto_impresion_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_PUERTO_TICKETERA_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_PUNTOS_APLICADOS_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_PUNTOS_GANADOS_CABECERA_DOCUMENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Recibe_Programacion_Pagos_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Redondea_Igv_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Redondeo_Dolares_Detallle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Redondeo_Dolares_Detallle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Redondeo_Soles_Detallle_Chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Redondeo_Soles_Detallle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_referencia_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Representante_Legal_M_Auxiliares() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Responsable_Proyecto_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_responsable_separaciones_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Responsable_Voucher_Egresos_Empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_RESTRICCIONES_PROMOCION_VALE_AUTOMATICO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Revisa_Voucher_Egresos_Empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_ruta_gestor_COMPRAS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_Categorias_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_Genericos_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_Lineas_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ruta_Imagenes_SubLineas_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ruta_Logo_Comercial_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Ruta_Reportes_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Secuencia_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Secuencia_Cabecera_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_secuencia_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_secuencia_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Secuencia_Detallle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_secuencia_familia_categorias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_secuencia_familia_lineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_secuencia_familia_sublineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Secuencia_Movimiento_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Secuencia_Proyecto_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_serie_documento_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_serie_impresora_m_cuentabanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tarjeta_cuotas_movimiento_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tarjeta_Cuotas_Movimiento_Documento_Caja_Historial() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tecla_tajo_m_formapago() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_TELEFONO_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tiempo_entrega_compras_proforma_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_tipo_cambio_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_TIPO_CAMBIO_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_cambio_TRANSFORMACIONES_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_compra_compras_orden_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_compra_compras_solicitud_detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Cuenta_M_Personas_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_impresion_documentos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_TIPO_NEGOCIO_m_sucursales() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_TIPO_NOTACREDITO_cabecera_documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Documento() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_persona_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Caja_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Caja_Banco_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_chequera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_chequera_Item() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Compensaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Kardex() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Voucher() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Liquidaciones_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_persona_requerimiento_kardex_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Transferencia_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tipo_transferencia_ALMACENES_MOVIMIENTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_titulo_uso_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_titulo_uso_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_tolerancia_ingreso_productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Tope_Detraccion_Sunat_Detracciones_Tipo_Bien_Servicio() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_total_efectivo_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_total_noefectivo_inventarios_orden_distribucion_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_Transferencia_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_ubigeo_m_personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_URL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_USER() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_usuario_aprobacion_acuerdo_proveedor_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_usuario_aprobacion_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_usuario_aprobacion_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_USUARIO_APROBACION_pedido_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_usuario_aprobador_ppto_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_usuario_comprador_familia_categorias() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_usuario_comprador_familia_lineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_add_usuario_comprador_familia_sublineas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Add_usuario_creacion_compras_solicitud_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_modify_area_trabajo_compras_orden_cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Update_Codigo_Auxiliar_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Update_Fecha_Entrega_Compras_Proforma_Proveedor_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Update_Programa_Erp_Programas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Update_Puerto_Impresion_M_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Campo_Update_Puerto_Impresion_M_Parametro_PuntoVenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Existe_Campo(campo As String, Tabla As String) As Integer
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Funcion_Add_FormatNum() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Funcion_Add_Obtiene_Detalle_Provision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Insert_guia_ingreso_documentos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Update_M_Parametros_1() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Update_M_Ubicacion_Geografica_1() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Update_M_Ubicacion_Geografica_2() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Update_M_Ubicacion_Geografica_3() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Update_M_Ubicacion_Geografica_4() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ACUERDO_PROVEEDOR_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ACUERDO_PROVEEDOR_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ADJUNTAR_ARCHIVO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ADJUNTAR_TABLA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Afiliados() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Afiliados_Cliente() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Afiliados_Vehiculos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALERTAS_SMTP() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Almacenes() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_CATEGORIAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_EMPRESAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_FRENTES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_INVENTARIO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Almacenes_Movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_MOVIMIENTOS_VALIDOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_PROYECTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Almacenes_Saldos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_TOPES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ALMACENES_USUARIOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_APROBACION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_APROBACION_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_APROBACION_GRUPO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_APROBACION_GRUPO_CUENTACONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_APROBACION_GRUPO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Area_Trabajo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Auditoria_Estados() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Auditoria_Movimientos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Auditoria_Tabla() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_BANDEJA_APROBACION_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_BANDEJA_APROBACION_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Cabecera_Documento_Caja_Historial() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CABECERA_DOCUMENTO_DETALLE_DESCUENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Cabecera_Pedido_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CentroCosto() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CentroCosto_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CentroCosto_Destino_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CentroCosto_Empresa() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CLIENTES_CANAL_VENTA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMERCIAL_DEPOSITOS_GARANTIAS_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMERCIAL_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_HISTORIAL_PRECIOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_ORDEN_AVANCE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Orden_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_ORDEN_CRITERIOS_EXTERIOR() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_ORDEN_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_ORDEN_DETALLE_CENTROCOSTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_ORDEN_DETALLE_DISTRIBUCION() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Proforma_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_PROFORMA_COMPARATIVO_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_PROFORMA_LUGAR_ENTREGA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Proforma_Proveedor() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Proforma_Proveedor_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Solicitud_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Solicitud_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_COMPRAS_SOLICITUD_DETALLE_CENTROCOSTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Solicitud_Detalle_Distribucion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Compras_Solicitud_Detalle_Proforma() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Concepto_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Concepto_Contable_Plan_Cuenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_CONTRATOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_criterios_exterior() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Cuenta_Automatica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Detalle_Cierre_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Detalle_Cierre_Caja_Cambio_Moneda() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_DETALLE_KARDEX_FACTURACION() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_DETALLE_KARDEX_MOVIMIENTO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Detalle_Pedido_Caja() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Documentos_Recepcion_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Documentos_Recepcion_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Documentos_Recepcion_Programacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Empresas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_EMPRESA_USUARIOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Acceso() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Acceso_Det() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Grupos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Grupo_Usuario() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_erp_plantilla_consultas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Programas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Programa_Acceso() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_ERP_Usuario_Proyecto() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_FAMILIA_CATEGORIAS_PLAN_CONTABLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_FAMILIA_GRUPOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_FAMILIA_SUBLINEAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Financiamiento_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Financiamiento_Cuotas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Financiamiento_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_FIRMAS_IMAGENES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Imagenes() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_COMPRAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_CONCEPTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_IMPORTACIONES_GASTOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_IMPRESORAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_INVENTARIOS_MAQUINARIAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_INVENTARIOS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_LETRAS_SITUACION() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_LETRAS_SITUACION_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Libro_Contable_Automatico() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Libro_Contable_Cierre_Anio() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Liquidaciones_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Liquidaciones_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_LIQUIDACION_CONSIGNACION_TORTEVEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_LISTA_PRECIOS_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_LISTA_PRECIOS_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_LISTA_PRECIOS_DETALLE_ITEM() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Matricula_Curso() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Matricula_Curso_Precio() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Movimiento_CajaVenta_Cuotas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Movimiento_Documento_Caja_Historial() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Admision() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_AREA_TRABAJO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_AREA_TRABAJO_EMPRESA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_CajaBanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Colores() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_CuentaBanco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_CuentaBanco_Cuenta() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_CUENTA_BANCO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Disenos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Feriados() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Marcas_Modelo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Mesas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Mozos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Partidas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Partidas_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Personas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Personas_Cuenta_Banco() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_PERSONAS_LOCALES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_PRECIOS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Programas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Programas_Cursos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Sedes() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Sede_Ubicacion() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_TipoIdentidad() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Tipo_Producto() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_M_Ubicaciones() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PEDIDO_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plantillas() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plan_Contable() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plan_Contable_Anexo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plan_Contable_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plan_Contable_Cuenta_Automatica() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plan_Contable_Empresa_Anio() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Plan_Contable_TipoAnexo() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Presupuesto_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Presupuesto_Detalle() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Productos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PRODUCTOS_FICHA_TECNICA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PRODUCTOS_IMAGENES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PRODUCTOS_RECETA_PRODUCCION() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PRODUCTOS_SKU_CLIENTE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PROMOCION_CAMPANIA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PROMOCION_LIQUIDACIONES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PROMOCION_LIQUIDACIONES_MARCA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PROMOCION_PROMOCION_LIQUIDACIONES_DETALLE() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PROMOCION_VALE_AUTOMATICO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PROMOCION_VALE_AUTOMATICO_MARCA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Proyectos() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PUNTOS_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PUNTOS_PARAMETROS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PUNTOS_SALDO_INICIAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_PUNTOS_SUCURSALES() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_REPOSICIONES_LOCAL_MARCA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_SEPARACIONES_CABECERA() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_SEPARACIONES_DESPACHO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_SEPARACIONES_DEVOLUCION() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Sunat_Detracciones_Tipo_Bien_Servicio() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_SYS_INCIDENCIAS() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Sys_Menus() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_SYS_PARAMETROS_COMERCIAL() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_TARJETA_TIPO() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_TRANSFORMACIONES_KARDEX() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tabla_Add_Voucher_Egreso_Cabecera() As Boolean
        Return BaseDatos.Aplicar(MethodBase.GetCurrentMethod())
    End Function
End Class
