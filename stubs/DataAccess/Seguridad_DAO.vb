' Stand-in for the data tier: Seguridad_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Seguridad_DAO

    Public Shared Function ABCCompras_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Acuerdos() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function adelantos_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function afiliadosComercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function afiliados_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function almacenes_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function almacenes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisCompra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function AnalisisDistribucion_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function AnalisisLiquidacion_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisMovimientos_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisMovimientos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisPedidos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisPuntos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisSeparacion_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function AnalisisStock_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisStock_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisStock_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisTransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisVentas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisVentas_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function analisisVentas_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function AnalisisVenta_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Analisis_Asistencia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function anulacionMasiva_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aperturaInvetarioInicial_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionAcuerdo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionOrdenCompra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionOrdenCompraMultriple() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionOrdenCompraPPTO() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionOrdenCompra_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionSolicitudes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function aprobacionSolicitudes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Aprobacion_Incidentes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function areaTrabajo_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Asignar_Horario() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function AvanceMeta_POS_Online() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function BandejaAprobacionnPedidos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function BandejaAprobacionOC_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function BandejaCierreCaja() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function bindCardCosto_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function bindCard_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function BI_DMClientes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function boletas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function BrandManagerBA() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnAnalisisODs() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnAuditores() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnCaracteristicas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnColeccion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnFase() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnHistoricoOP() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnMarcas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnOD() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnOT() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnPatronistas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnPresupuestadoEjecutado() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnReporteColecciones() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnResponsables() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnRptOD() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btnRptOP() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function btntalleres() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function buscarPrecioDistribuidor_POS() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function busquedaAvanzada_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cajasRegistradora_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cajasVentas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cajas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cambiarCliente_POS() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cambiarVendedor_POS() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function caracteristicas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cierreCaja_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Clientes_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Clientes_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CodigoAjusteCosto_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ColoresTransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Comercial_Millas_Benefit() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Comercial_Sucursales() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function compraDirecta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ComprasPorFamilia_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Compras_Detalle_Importaciones() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Compras_Importaciones_Cerradas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ConceptoImportaciones_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function consignaciones_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Consulta_KPI() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function consumoMaquinaria_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function consumoPartidas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function contabilizarVentas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function contabilizarVentas_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Cuenta_Analitico_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Cuenta_Analitico_Documento_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Cuenta_Analitico_Documento_Movimiento_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Cuenta_Centro_Costo_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Cuenta_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Gasto_Proyecto_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Membresia_Asistencia_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Membresia_Forma_Pago_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Analisis_Partida_Gasto_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Balance_Comprobacion_Anual_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Comprobante_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Comprobante_Inconsistente_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Cuenta_Amarre_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Egreso_Rendir_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Estado_Cuenta_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Estado_Cuenta_x_Cobrar_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Estado_Cuenta_x_Pagar_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Movimiento_Cuenta_Banco_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Pendiente_x_Pagar_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Ranking_Cliente_POS_Online() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Ranking_Cliente_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Ranking_Venta_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Con_Sub_Contrato_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Corte_Inventario() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CostoBA() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function costoVentas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function costoVentas_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cotizaciones_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function crearAvios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function crearOtros() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function crearPT() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function crearTelas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CruceSaldos_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CubicajesTransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cuentaCorriente_Distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CuponDescuento() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CurvasTransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Datos_Complementarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function desAprobacionOC_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DescuentoGlobal() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function descuentosPreferenciales_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function detalleMovimientos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DevolucionAlmacen_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DevolucionCD() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function devolucionDinero_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function devoluciones_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DistribucionUnidades() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DMMovimientos_BI() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DMVentas_BI() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Documento_Almacen() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Documento_Area() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Documento_Fila() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Documento_Tipo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Documento_Ubicacion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Documento_Zona() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Edicion_Rapida_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function EntradaConOC_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function entradaConOC_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function evaluacionClientesPuntos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function FacturarPedidos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function facturas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function familiaCuentaContable_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function familiaCuentaContable_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function familiaProductos_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function familiaProductos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function fichaTecnicaTelas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function firmas_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function firmas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function formaPagoPos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function FormaPago_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function formaPago_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function FormaPago_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function formaPago_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function generarAnulados_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function giftCard_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function giftcard_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Gift_Card_Corporativo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Grabar_Version_Usuarios(codigo_usuario As Object, version As Object, idsucursal As Object) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), codigo_usuario, version, idsucursal)
    End Function

    Public Shared Function gruposAprobaciones() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function gruposAprobadores() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function GuiaIngreso_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function guiaIngreso_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function guiaRemision_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function GuiaRemision_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function guiaRemision_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function guiasAutomaticas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function guiasCorporativas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Almacenes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Clientes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_NC_Pendientes_Fusion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Privilegios_Almacenes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Registro_Ventas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Sucursales() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Usuarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Help_Desk_Vales_Consumo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function historialPrecios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function importaciones_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ImportarParametrosTransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ImportarPedidoTortevex_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function impresionEtiquetas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function impresionMasiva_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function impresoras_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function inventarioInicial_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Inventarios_Externo_Accesos() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function inventarioUnidades_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function inventarioValorizado_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function kardexAlmacen_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function kardexProductoCostos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function kardexProducto_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Letras_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function lineaContable_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function LiquidacionCajaDiario_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidacionCaja_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidacionComodato_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidacionConsignaciones_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidacionSeparaciones_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidacionTortevex_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidacionVentas_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function liquidarConsignaciones_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listaConsignaciones_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaPrecios_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaPrecios_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listaPrecios_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarParametrosTransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listaVentas_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Localtransferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function lugaresEntrega() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Mantenimiento_Zonas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Admision_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Agente_Percepcion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Agente_Retencion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Almacen_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Almacen_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Area_Trabajo_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Buen_Contribuyente_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Caja_Banco_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Caja_Chica_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Canal() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Centro_Costo_Cabecera_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Centro_Costo_Empresa_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Centro_Costo_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Cliente_Comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Cliente_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Cliente_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Cuenta_Automatica_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Cuenta_Banco_Automatico_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Cuenta_Banco_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Detraccion_Tipo_Bien_Servicio_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Documento_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Empresa_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Erp_Acceso_Grupo_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Erp_Grupo_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Estado_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Familia_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Familia_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Familia_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Feriado_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Forma_Pago_Venta_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Interfaces() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Libro_Contable_Automatico_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Libro_Contable_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Marca_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Marca_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Marca_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Movimiento_Almacen_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Movimiento_Almacen_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Parametro_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Partida_Contable_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Partida_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Plantilla_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Plan_Contable_Anexo_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Plan_Contable_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Plan_Contable_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Plan_Contable_Tipo_Anexo_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Producto_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Producto_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Producto_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Proveedor_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Proveedor_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Proveedor_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Proyecto_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_SRI_Autorizacion_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_SRI_Concepto_Retencion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_SRI_Sustento_Comprobante_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Tercero_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Tipo_Identidad_Administrador() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Man_Trabajador_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function maquinarias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function marcas_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function marcas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function minimosMaximos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Modulos_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function movimientoAlmacenes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function movimientoCaja_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function movimientoCaja_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function movimientosAlmacenes_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function MovimientosSaldoCero_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function MovNoValidos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function notaCredito_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function notaCredito_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function notaDebito_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function notaVenta_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function OC_PackingList() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ordenCompra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ordenCompraPorUsuario() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function OrdenCompra_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ordenCompra_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function OrdenDistribucion_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function parametrosPuntos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function parametros_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function parametros_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Parametros_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ParteEntrada_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function parteEntrada_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function parteEntrada_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ParteSalida_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function parteSalida_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function pedidos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function PlaneamientoBA() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function PlannerBA() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function preparaDespacho_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Privilegios_Almacenes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ProcesamientoSCOC_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function productos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function productos_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Productos_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function productos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Productos_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function proformas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Profundidad_BI() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function proveedores_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function proveedores_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Proveedores_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Pro_Exportar_Cars_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Pro_Mayorizar_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Pro_Recalcular_Kardex_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Pro_Recalcular_Kardex_Punto_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function puntosVencidos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingCliene_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingCliente_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RankingCliente_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingPorCliene_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingPorProducto_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingProductos_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingProducto_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RankingProducto_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingProducto_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function rankingProveedor_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recalcularStock_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recepcionDespachos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recepcionParteSalida_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recepcionRequemientos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recepcionSolicitudes() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recordClientes_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function recordVendedores_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registrar_Horario() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RegistroComodato_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RegistroContratoPrestamos_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RegistroControlActivos_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RegistroDepositosGarantia_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function registroVentas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RegistroVentas_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Asistencia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Asistencia_Manual() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Registro_Documento() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function regularizacion_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ReporteMayorista() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rep_Auto_Analisis_Venta() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rep_Auto_Calculo_SOQ() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rep_Auto_Maestro_Repo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rep_Auto_Maestro_Rutas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rep_Auto_Parametro_Maximo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rep_Auto_Parametro_Tienda_Linea() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function requerimientos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function resumenCompras_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function resumenVentas_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpl_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Balance_Comprobacion_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Cheque_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Diario_General_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Documentos_Detraccion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Documentos_Fondo_Garantia_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Mayor_Analitico_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Mayor_General_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rpt_Registo_Documentos_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RRHH_Area() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RRHH_Cargo() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RRHH_Division() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RRHH_Gerencia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RRHH_Modalidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Rutas_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function salidaConRequerimiento_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function seguimientoSC_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function SeguimientoTRF_gerencial_Ventas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function SeguimientoTRF_POS_Online() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function separaciones_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function serieDocumentos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function SerieDocumentos_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function SerieDocumentos_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function SFVsSIPorAlmacen_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function SFvsSI_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function skuClientes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function solicitud() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function solicitudesPorUsuario_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function solicitudes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function solicitudMRP() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function solicitudPorUsuario() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function stockALaFechaCostos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function stockALaFecha_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function stockALaFecha_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function stockCostos_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function StockDocumentos_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function stockSucursales_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Stock_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function stock_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tarjetaPuntos_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tarjetaTipo_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tendenciaPrecios_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TipoCambio_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tipoCambio_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TipoCambio_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tipoCambio_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tipoCambio_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tipoPrecios_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TipoPrecio_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TipoPrecio_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function tomaInventario_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function trabajadores_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TransferenciaAlmacenes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function transferenciaCheques_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function transferenciaDinero_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TransferenciasInconsistentes_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function transferencias_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Transferencias_Parametros() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function transferenciaTiendas_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Transferencia_Suministros() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Transferencia_Telas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function transformaciones_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function transportistas_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Chequera_Cheque_Recibo_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Chequera_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Chequera_Pago_Detraccion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Cheque_Cobro_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Cheque_Entrega_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Cheque_Firma_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Compensacion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Recepcion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Recepcion_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Rechazado_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Documento_Recepcion_Rechazado_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Libro_Contable_Cierre_Anio_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Liquidacion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Matricula_Curso_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Membresia_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Membresia_Asistencia_Academia() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Movimiento_Cuenta_Banco_Egreso_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Movimiento_Cuenta_Banco_Ingreso_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Movimiento_Cuenta_Banco_Saldo_Inicial_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Orden_Compra_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Orden_Compra_Directa_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Orden_Compra_Directa_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Orden_Compra_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Compra_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Constancia_Detraccion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Honorario_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Letra_X_Pagar_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Orden_Pago_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Programacion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Provision_Retencion_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Recepcion_Inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Recepcion_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Solicitud_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Solicitud_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Solicitud_Recepcion_Compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Solicitud_Recepcion_Obra() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Transferencia_Banco_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Voucher_Contabilidad() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Voucher_Egreso_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Tran_Voucher_Finanzas() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TRF_PreD_Por_Aprobar() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function unidadMedida_compras() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function unidadMedida_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VariacionCostoUnit_inventarios() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Vendedores_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Vendedores_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Vendedores_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VentaDirectaEcuadorComercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ventaRapida_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VentasPorVendedorRDC_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VentasPorVendedor_posOnline() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VentasVendedor_comercial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VentasVendedor_gerencial() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VentaVendedor_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Zonas_distribucion() As Boolean
        Return BaseDatos.Permiso(MethodBase.GetCurrentMethod())
    End Function
End Class
