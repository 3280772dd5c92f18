' Stand-in for the data tier: Kardex_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Kardex_DAO

    Public Shared Function Actualiza(BE As Kardex_BE, BEMovInverso As Kardex_BE, BEVoucher As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BEMovInverso, BEVoucher)
    End Function

    Public Shared Function actualizaAtencionOC(idorden As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idorden)
    End Function

    Public Shared Function ActualizaCabecera(BE As Kardex_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaCabecera(idtransaccion As Integer, idalmacen As Integer, glosa As String, idtransportista As Integer, numero_serie As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idtransaccion, idalmacen, glosa, idtransportista, numero_serie)
    End Function

    Public Shared Function ActualizaConsignacion(BE As Kardex_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaDocumentoReferencia(BE As Kardex_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizaReferenciaConsignacion(tbx As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), tbx)
    End Function

    Public Shared Function ActualizarLogTxtCabecera(idtxt As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idtxt)
    End Function

    Public Shared Function ActualizarReposicionesParaEnviarColas(IDREPOSICION As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDREPOSICION)
    End Function

    Public Shared Function Actualiza_Folio_Externo(IdKardex As Integer, Folio As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdKardex, Folio)
    End Function

    Public Shared Function Actualiza_Imprimir_Externo(IdKardex As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdKardex)
    End Function

    Public Shared Function analisisLiquidacionPorOD(idDistribucion As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idDistribucion, filtro)
    End Function

    Public Shared Function Anula(IdKardex As Integer, IdAuditoria As Integer, Documento As String, idalmacen As Integer, idVoucher As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdKardex, IdAuditoria, Documento, idalmacen, idVoucher)
    End Function

    Public Shared Function atiendaGuiaRemision(id As Integer, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, glosa)
    End Function

    Public Shared Function buscaDocumento(be As Kardex_BE) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function buscarCostoPorProducto(codigo_producto As String, idalmacen As Integer) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, idalmacen)
    End Function

    Public Shared Function buscarCostoPorProductoMoneda(codigo_producto As String, idalmacen As Integer, codigo_moneda As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, idalmacen, codigo_moneda)
    End Function

    Public Shared Function buscarStock(codigo_producto As String, idalmacen As Integer) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, idalmacen)
    End Function

    Public Shared Function buscarStockDisponible(codigo_producto As String, idalmacen As Integer) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, idalmacen)
    End Function

    Public Shared Function buscarStockPorEmpresa(codigo_producto As String, flag_corporativo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, flag_corporativo)
    End Function

    Public Shared Function cambiaEstado(idkardex As Integer, codigo_estado As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idkardex, codigo_estado, glosa)
    End Function

    Public Shared Function Contar_Registro(IdMovimiento As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMovimiento)
    End Function

    Public Shared Function convertirAGuiaRemision(BE As Kardex_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Detalle_Muestra(IdPersona As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, Fecha_Inicio, Fecha_Fin, filtro)
    End Function

    Public Shared Function eliminaDetalles(idkardex As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idkardex)
    End Function

    Public Shared Function EliminaDocumento(idkardex As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idkardex)
    End Function

    Public Shared Function EnviarColasRabbitItem(IdAlmacen As String, idempresa As String, IdMovimiento As String, Codigo_Producto As String, Cantidad As Integer, filtro As String) As RabbitMQ_BE.DetalleColaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, idempresa, IdMovimiento, Codigo_Producto, Cantidad, filtro)
    End Function

    Public Shared Function EnviarColasRabbitLog(IDKARDEX As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDKARDEX)
    End Function

    Public Shared Function EnviarColasRabbitTransferencias(IDTRANSACCION As Integer, TIPO As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDTRANSACCION, TIPO)
    End Function

    Public Shared Function GenerarTransferencia(BE As ReposicionesCabecera_BE, listaDet As List(Of ReposicionesDetalle_BE)) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, listaDet)
    End Function

    Public Shared Function Genera_Voucher_Contable_Kardex_Movimiento(IdKardex As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), IdKardex)
    End Function

    Public Shared Function ItemsFacturadosPorIDKardex(idkardex As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idkardex)
    End Function

    Public Shared Function liquidacionDevoluciones(iddistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddistribucion)
    End Function

    Public Shared Function listaGuiaRemision() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaGuiasCorporativo(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function ListarDetallesPorPadres(IdKardex As Integer, IdAlmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdKardex, IdAlmacen)
    End Function

    Public Shared Function ListarReposicionesParaEnviarColas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Analisis_RQ(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Muestra(IdPersona As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, IdAlmacen As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, Fecha_Inicio, Fecha_Fin, IdAlmacen)
    End Function

    Public Shared Function Listar_Obsolescencia(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Rotulo(IdKardex As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdKardex, filtro)
    End Function

    Public Shared Function Listar_Sunat_12_1_Inventario_Permanente_Unidad_Fisica(Anio As Integer, Mes As Integer, Store As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Store)
    End Function

    Public Shared Function Listar_Sunat_13_1_Inventario_Permanente_Valorizado(Anio As Integer, Mes As Integer, Store As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Store)
    End Function

    Public Shared Function Listar_Todos_Cabecera(IdAlmacen As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Externo(IdAlmacen As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdKardex As Integer, IdAlmacen As Integer, Valor As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdKardex, IdAlmacen, Valor)
    End Function

    Public Shared Function Lista_CB_Detalles(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function maximoNroDocumento(codigo_documento As String, numero_serie As Integer, idempresa As Integer) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigo_documento, numero_serie, idempresa)
    End Function

    Public Shared Function maximoNroParte(codigo_documento As String, idalmacen As Integer) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigo_documento, idalmacen)
    End Function

    Public Shared Function movimientoKardex(BE As Kardex_BE, idkardex_referencia As Integer, idtransaccion_referencia As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, idkardex_referencia, idtransaccion_referencia)
    End Function

    Public Shared Function NuevaConsignacion(BE As Kardex_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo(BE As Kardex_BE, BEMovInverso As Kardex_BE, BEVocuher As Voucher_BE, BE_Req As Requerimiento_Kardex_BE, Valor As Object, objCola As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BEMovInverso, BEVocuher, BE_Req, Valor, objCola)
    End Function

    Public Shared Function Nuevo_Tranferencia_Ajuste(BE As Kardex_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function obtenerCostoPorCodigoHasta(codigo_producto As String, idalmacen As Integer, hasta As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, idalmacen, hasta)
    End Function

    Public Shared Function Obtener_Cabecera(IdKardex As Integer) As Kardex_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdKardex)
    End Function

    Public Shared Function Obtener_Cabecera(numero_serie As Integer, numero_documento As Integer, codigo_documento As String) As Kardex_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), numero_serie, numero_documento, codigo_documento)
    End Function

    Public Shared Function Obtener_Cabecera_Por_Dia(numero_serie As Integer, numero_documento As Integer, codigo_documento As String, fecha As Date) As Kardex_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), numero_serie, numero_documento, codigo_documento, fecha)
    End Function

    Public Shared Function Obtener_IdAuditoria(IdKardex As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdKardex)
    End Function

    Public Shared Function PesoBruto(cantidad As Integer, codigo_producto As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), cantidad, codigo_producto)
    End Function

    Public Shared Function recalculaCostosPorImportacion(TBPE As DataTable, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBPE, idauditoria)
    End Function

    Public Shared Function Recepciona(IdKardex As Integer, IdAuditoria As Integer, Obs_Recepcionado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdKardex, IdAuditoria, Obs_Recepcionado)
    End Function

    Public Shared Function salidasPorFacturar(IdAlmacen As Integer, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, Filtro)
    End Function

    Public Shared Function salidasPorFacturarMayorista(IdAlmacen As Integer, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, Filtro)
    End Function

    Public Shared Function StockActual(valor As String, idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), valor, idalmacen)
    End Function

    Public Shared Function traerConsumosPorOT(Idot As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Idot)
    End Function

    Public Shared Function traerDetallePorCliente(idpersona As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona, filtro)
    End Function

    Public Shared Function traerDetallePorDocVenta(idtransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function traerDetallesConsignacionPorIdGuia(idkardex As Integer, idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idkardex, idalmacen)
    End Function

    Public Shared Function TraerLogTxtCabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function UbigeoDestino(IdAlmacenDestino As Integer) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdAlmacenDestino)
    End Function
End Class
