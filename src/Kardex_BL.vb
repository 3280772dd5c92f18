' Business-layer entry point for stock movement records. Each method passes its arguments
' unchanged to the matching Kardex_DAO member and returns that member's result, so queries,
' inserts, updates, cancellations, stock and cost lookups, report data sets and message-queue
' sends are all handled in the data layer. Every method except StockActual is Shared and calls
' Kardex_DAO through the type. StockActual alone goes through the per-instance DAO field, so only
' it needs a Kardex_BL instance. Nothing here validates arguments or catches exceptions, so null,
' zero or out-of-range values reach the DAO as given, and any exception it throws reaches the
' caller.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Kardex_BL

    'Declara Objeto de Acceso a Datos
    Dim DAO As New Kardex_DAO

    ''' <summary>
    ''' Returns a whole DataSet rather than one table and takes no filter, so the data layer decides
    ''' which tables the set contains.
    ''' </summary>
    Public Shared Function listaGuiaRemision() As DataSet
        Return Kardex_DAO.listaGuiaRemision
    End Function


    ''' <summary>
    ''' The warehouse id, date range and free-text filter go to the DAO untouched. Nothing here
    ''' checks that Fecha_Inicio is not after Fecha_Fin.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal IdAlmacen As Integer, ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Kardex_DAO.Listar_Todos_Cabecera(IdAlmacen, Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    ''' <summary>
    ''' Takes the same four arguments as Listar_Todos_Cabecera and differs from it only in which DAO
    ''' member it calls.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera_Externo(ByVal IdAlmacen As Integer, ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Kardex_DAO.Listar_Todos_Cabecera_Externo(IdAlmacen, Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function liquidacionDevoluciones(ByVal iddistribucion As Integer) As DataTable
        Return Kardex_DAO.liquidacionDevoluciones(iddistribucion)
    End Function
    ''' <summary>
    ''' Callers cannot supply the DAO's third argument, because it is always sent as a fixed empty
    ''' string. For example, Listar_Todos_Detalles(10, 2) becomes
    ''' Kardex_DAO.Listar_Todos_Detalles(10, 2, "").
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdKardex As Integer, ByVal IdAlmacen As Integer) As DataTable
        Return Kardex_DAO.Listar_Todos_Detalles(IdKardex, IdAlmacen, "")
    End Function
    Public Shared Function ListarDetallesPorPadres(ByVal IdKardex As Integer, ByVal IdAlmacen As Integer) As DataTable
        Return Kardex_DAO.ListarDetallesPorPadres(IdKardex, IdAlmacen)
    End Function
    Public Shared Function traerDetallePorDocVenta(ByVal idtransaccion As Integer) As DataTable
        Return Kardex_DAO.traerDetallePorDocVenta(idtransaccion)
    End Function
    Public Shared Function traerDetallePorCliente(ByVal idpersona As Integer, ByVal filtro As String) As DataTable
        Return Kardex_DAO.traerDetallePorCliente(idpersona, filtro)
    End Function
    Public Shared Function Contar_Registro(ByVal IdMovimiento As Integer) As Integer
        Return Kardex_DAO.Contar_Registro(IdMovimiento)
    End Function

    ''' <summary>
    ''' The four optional arguments default to Nothing and are forwarded in order, with an extra
    ''' Nothing always inserted as the DAO's fifth argument ahead of objCola. A call with only BE
    ''' therefore sends BE followed by five Nothing values. The Integer returned comes straight from
    ''' the DAO.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Kardex_BE, Optional ByVal BEMovInverso As Kardex_BE = Nothing, Optional ByVal BEVocuher As Voucher_BE = Nothing, Optional ByVal BE_Req As Requerimiento_Kardex_BE = Nothing, Optional objCola As Object = Nothing) As Integer
        Return Kardex_DAO.Nuevo(BE, BEMovInverso, BEVocuher, BE_Req, Nothing, objCola)
    End Function
    Public Shared Function NuevaConsignacion(ByVal BE As Kardex_BE) As Integer
        Return Kardex_DAO.NuevaConsignacion(BE)
    End Function
    ''' <summary>
    ''' Both reference ids are required Integers with no defaults, and the Boolean result comes
    ''' straight from the DAO.
    ''' </summary>
    Public Shared Function movimientoKardex(ByVal BE As Kardex_BE, idkardex_referencia As Integer, idtransaccion_referencia As Integer) As Boolean
        Return Kardex_DAO.movimientoKardex(BE, idkardex_referencia, idtransaccion_referencia)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal IdKardex As Integer) As Kardex_BE
        Return Kardex_DAO.Obtener_Cabecera(IdKardex)
    End Function

    ''' <summary>
    ''' idempresa defaults to 0 when omitted, so maximoNroDocumento(code, 1) reaches the DAO as
    ''' (code, 1, 0).
    ''' </summary>
    Public Shared Function maximoNroDocumento(ByVal codigo_documento As String, ByVal numero_serie As Integer, Optional ByVal idempresa As Integer = 0) As Integer
        Return DataAccess.Kardex_DAO.maximoNroDocumento(codigo_documento, numero_serie, idempresa)
    End Function
    Public Shared Function maximoNroParte(ByVal codigo_documento As String, ByVal idalmacen As Integer) As Integer
        Return DataAccess.Kardex_DAO.maximoNroParte(codigo_documento, idalmacen)
    End Function
    ''' <summary>
    ''' This overload finds a header by series and number instead of by kardex id. codigo_documento
    ''' defaults to an empty string and is forwarded as such.
    ''' </summary>
    Public Shared Function Obtener_Cabecera(ByVal numero_serie As Integer, ByVal numero_documento As Integer, Optional ByVal codigo_documento As String = "") As Kardex_BE
        Return Kardex_DAO.Obtener_Cabecera(numero_serie, numero_documento, codigo_documento)
    End Function
    ''' <summary>
    ''' Works like the series-and-number overload of Obtener_Cabecera, except that codigo_documento
    ''' is required and a date argument is added.
    ''' </summary>
    Public Shared Function Obtener_Cabecera_Por_Dia(ByVal numero_serie As Integer, ByVal numero_documento As Integer, ByVal codigo_documento As String, fecha As Date) As Kardex_BE
        Return Kardex_DAO.Obtener_Cabecera_Por_Dia(numero_serie, numero_documento, codigo_documento, fecha)
    End Function
    Public Shared Function Obtener_IdAuditoria(ByVal IdKardex As Integer) As Integer
        Return Kardex_DAO.Obtener_IdAuditoria(IdKardex)
    End Function
    ''' <summary>
    ''' BEMovInverso and BEVoucher default to Nothing, so Actualiza(BE) sends BE followed by two
    ''' Nothing values.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Kardex_BE, Optional ByVal BEMovInverso As Kardex_BE = Nothing, Optional ByVal BEVoucher As Voucher_BE = Nothing) As Boolean
        Return Kardex_DAO.Actualiza(BE, BEMovInverso, BEVoucher)
    End Function
    Public Shared Function ActualizaConsignacion(ByVal BE As Kardex_BE) As Boolean
        Return Kardex_DAO.ActualizaConsignacion(BE)
    End Function
    Public Shared Function Genera_Voucher_Contable_Kardex_Movimiento(ByVal IdKardex As Integer) As Boolean
        Return Kardex_DAO.Genera_Voucher_Contable_Kardex_Movimiento(IdKardex)
    End Function
    Public Shared Function Recepciona(ByVal IdKardex As Integer, ByVal IdAuditoria As Integer, ByVal Obs_Recepcionado As String) As Boolean
        Return Kardex_DAO.Recepciona(IdKardex, IdAuditoria, Obs_Recepcionado)
    End Function
    ''' <summary>
    ''' idalmacen and idVoucher default to 0, so Anula(15, 3, doc) reaches the DAO as (15, 3, doc,
    ''' 0, 0).
    ''' </summary>
    Public Shared Function Anula(ByVal IdKardex As Integer, ByVal IdAuditoria As Integer, ByVal Documento As String, Optional ByVal idalmacen As Integer = 0, Optional ByVal idVoucher As Integer = 0) As Boolean
        Return Kardex_DAO.Anula(IdKardex, IdAuditoria, Documento, idalmacen, idVoucher)
    End Function
    Public Shared Function actualizaAtencionOC(idorden As Integer) As Boolean
        Return Kardex_DAO.actualizaAtencionOC(idorden)
    End Function
    Public Shared Function analisisLiquidacionPorOD(idDistribucion As Integer, filtro As String) As DataTable
        Return Kardex_DAO.analisisLiquidacionPorOD(idDistribucion, filtro)
    End Function
    ''' <summary>
    ''' The caller builds the DataTable, and it is handed over as is, with no column or row checked
    ''' here.
    ''' </summary>
    Public Shared Function actualizaReferenciaConsignacion(tbx As DataTable) As Boolean
        Return Kardex_DAO.actualizaReferenciaConsignacion(tbx)
    End Function

    Public Shared Function eliminaDetalles(idkardex As Integer) As Boolean
        Return Kardex_DAO.eliminaDetalles(idkardex)
    End Function
    Public Shared Function traerDetallesConsignacionPorIdGuia(idkardex As Integer, idalmacen As Integer) As DataTable
        Return Kardex_DAO.traerDetallesConsignacionPorIdGuia(idkardex, idalmacen)
    End Function

    ''' <summary>
    ''' This field-by-field overload of ActualizaCabecera is keyed by idtransaccion, while the
    ''' overload below takes a whole Kardex_BE.
    ''' </summary>
    Public Shared Function ActualizaCabecera(idtransaccion As Integer, idalmacen As Integer, glosa As String, idtransportista As Integer, numero_serie As Integer) As Boolean
        Return Kardex_DAO.ActualizaCabecera(idtransaccion, idalmacen, glosa, idtransportista, numero_serie)
    End Function
    Public Shared Function ActualizaCabecera(BE As Kardex_BE) As Boolean
        Return Kardex_DAO.ActualizaCabecera(BE)
    End Function
    Public Shared Function ActualizaDocumentoReferencia(BE As Kardex_BE) As Boolean
        Return Kardex_DAO.ActualizaDocumentoReferencia(BE)
    End Function

    Public Shared Function buscaDocumento(be As Kardex_BE) As DataTable
        Return Kardex_DAO.buscaDocumento(be)
    End Function
    Public Shared Function EliminaDocumento(idkardex As Integer) As Boolean
        Return Kardex_DAO.EliminaDocumento(idkardex)
    End Function
    Public Shared Function Nuevo_Tranferencia_Ajuste(ByVal BE As Kardex_BE) As Integer
        Return Kardex_DAO.Nuevo_Tranferencia_Ajuste(BE)
    End Function
    Public Shared Function buscarCostoPorProducto(codigo_producto As String, idalmacen As Integer) As Decimal
        Return Kardex_DAO.buscarCostoPorProducto(codigo_producto, idalmacen)
    End Function
    ''' <summary>
    ''' This is buscarCostoPorProducto with a currency code added, and the Decimal comes straight
    ''' from the DAO.
    ''' </summary>
    Public Shared Function buscarCostoPorProductoMoneda(codigo_producto As String, idalmacen As Integer, codigo_moneda As String) As Decimal
        Return Kardex_DAO.buscarCostoPorProductoMoneda(codigo_producto, idalmacen, codigo_moneda)
    End Function
    ''' <summary>
    ''' buscarStock and buscarStockDisponible take identical arguments and both return a Decimal.
    ''' Which quantity each one reports depends only on the DAO member it calls.
    ''' </summary>
    Public Shared Function buscarStock(codigo_producto As String, idalmacen As Integer) As Decimal
        Return Kardex_DAO.buscarStock(codigo_producto, idalmacen)
    End Function
    Public Shared Function buscarStockDisponible(codigo_producto As String, idalmacen As Integer) As Decimal
        Return Kardex_DAO.buscarStockDisponible(codigo_producto, idalmacen)
    End Function
    Public Shared Function cambiaEstado(idkardex As Integer, codigo_estado As String, glosa As String) As Boolean
        Return Kardex_DAO.cambiaEstado(idkardex, codigo_estado, glosa)
    End Function

    ''' <summary>
    ''' Passes a caller-built DataTable together with the audit id, without checking the table's
    ''' contents.
    ''' </summary>
    Public Shared Function recalculaCostosPorImportacion(TBPE As DataTable, idauditoria As Integer) As Boolean
        Return Kardex_DAO.recalculaCostosPorImportacion(TBPE, idauditoria)
    End Function
    Public Shared Function salidasPorFacturarMayorista(IdAlmacen As Integer, Filtro As String) As DataTable
        Return Kardex_DAO.salidasPorFacturarMayorista(IdAlmacen, Filtro)
    End Function
    Public Shared Function salidasPorFacturar(IdAlmacen As Integer, Filtro As String) As DataTable
        Return Kardex_DAO.salidasPorFacturar(IdAlmacen, Filtro)
    End Function
    ''' <summary>
    ''' The two SUNAT report methods take a year, a month and a Store string and return whole
    ''' DataSets. Store is forwarded as plain text with no conversion.
    ''' </summary>
    Public Shared Function Listar_Sunat_12_1_Inventario_Permanente_Unidad_Fisica(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Store As String) As DataSet
        Return Kardex_DAO.Listar_Sunat_12_1_Inventario_Permanente_Unidad_Fisica(Anio, Mes, Store)
    End Function
    Public Shared Function Listar_Sunat_13_1_Inventario_Permanente_Valorizado(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Store As String) As DataSet
        Return Kardex_DAO.Listar_Sunat_13_1_Inventario_Permanente_Valorizado(Anio, Mes, Store)
    End Function

    Public Shared Function Lista_CB_Detalles(ByVal Filtro As String) As DataTable
        Return Kardex_DAO.Lista_CB_Detalles(Filtro)
    End Function
    ''' <summary>
    ''' flag_corporativo is forwarded as given. Unlike buscarStock, this method returns a DataTable
    ''' instead of a single Decimal.
    ''' </summary>
    Public Shared Function buscarStockPorEmpresa(codigo_producto As String, flag_corporativo As Boolean) As DataTable
        Return Kardex_DAO.buscarStockPorEmpresa(codigo_producto, flag_corporativo)
    End Function
    Public Shared Function convertirAGuiaRemision(BE As Kardex_BE) As Boolean
        Return Kardex_DAO.convertirAGuiaRemision(BE)
    End Function
    Public Shared Function traerConsumosPorOT(Idot As Integer) As DataTable
        Return Kardex_DAO.traerConsumosPorOT(Idot)
    End Function
    Public Shared Function ItemsFacturadosPorIDKardex(idkardex As Integer) As DataTable
        Return Kardex_DAO.ItemsFacturadosPorIDKardex(idkardex)
    End Function
    Public Shared Function atiendaGuiaRemision(id As Integer, glosa As String) As Boolean
        Return Kardex_DAO.atiendaGuiaRemision(id, glosa)
    End Function
    Public Shared Function obtenerCostoPorCodigoHasta(codigo_producto As String, idalmacen As Integer, hasta As Date) As Decimal
        Return Kardex_DAO.obtenerCostoPorCodigoHasta(codigo_producto, idalmacen, hasta)
    End Function
    Public Shared Function ListaGuiasCorporativo(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Kardex_DAO.ListaGuiasCorporativo(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Listar_Analisis_RQ(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Kardex_DAO.Listar_Analisis_RQ(Fecha_Inicio, Fecha_Fin)
    End Function
    ''' <summary>
    ''' This is the only instance method in the class, and it uses the DAO field created with each
    ''' Kardex_BL. Callers therefore need an instance, as in New Kardex_BL().StockActual(...), and
    ''' idalmacen defaults to 0.
    ''' </summary>
    Public Function StockActual(valor As String, Optional ByVal idalmacen As Integer = 0) As DataTable
        Return DAO.StockActual(valor, idalmacen)
    End Function
    Public Shared Function TraerLogTxtCabecera() As DataTable
        Return Kardex_DAO.TraerLogTxtCabecera()
    End Function
    ''' <summary>
    ''' IDKARDEX is a String here, not the Integer used by the other kardex methods, and the Boolean
    ''' result comes from the DAO.
    ''' </summary>
    Public Shared Function EnviarColasRabbitLog(IDKARDEX As String) As Boolean
        Return Kardex_DAO.EnviarColasRabbitLog(IDKARDEX)
    End Function
    Public Shared Function ActualizarLogTxtCabecera(idtxt As String) As Boolean
        Return Kardex_DAO.ActualizarLogTxtCabecera(idtxt)
    End Function
    Public Shared Function GenerarTransferencia(ByVal BE As ReposicionesCabecera_BE, ByVal listaDet As List(Of ReposicionesDetalle_BE)) As Boolean
        Return Kardex_DAO.GenerarTransferencia(BE, listaDet)
    End Function
    ''' <summary>
    ''' filtro defaults to an empty string and is forwarded unchanged.
    ''' </summary>
    Public Shared Function Listar_Rotulo(ByVal IdKardex As Integer, Optional ByVal filtro As String = "") As DataTable
        Return Kardex_DAO.Listar_Rotulo(IdKardex, filtro)
    End Function
    ''' <summary>
    ''' IdAlmacen is a String here, while most warehouse ids in this class are Integers, and it is
    ''' passed on without conversion.
    ''' </summary>
    Public Shared Function Listar_Muestra(ByVal IdPersona As Integer, ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal IdAlmacen As String) As DataTable
        Return Kardex_DAO.Listar_Muestra(IdPersona, Fecha_Inicio, Fecha_Fin, IdAlmacen)
    End Function
    Public Shared Function Detalle_Muestra(ByVal IdPersona As Integer, ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, Optional ByVal filtro As String = "") As DataTable
        Return Kardex_DAO.Detalle_Muestra(IdPersona, Fecha_Inicio, Fecha_Fin, filtro)
    End Function
    ''' <summary>
    ''' Unlike the other two queue-send methods, which return Booleans, this one returns the DAO's
    ''' RabbitMQ_BE.DetalleColaBE. The ids arrive as Strings and Cantidad as an Integer.
    ''' </summary>
    Public Shared Function EnviarColasRabbitItem(IdAlmacen As String, idempresa As String, IdMovimiento As String, Codigo_Producto As String, Cantidad As Integer, filtro As String) As RabbitMQ_BE.DetalleColaBE
        Return Kardex_DAO.EnviarColasRabbitItem(IdAlmacen, idempresa, IdMovimiento, Codigo_Producto, Cantidad, filtro)
    End Function
    Public Shared Function EnviarColasRabbitTransferencias(IDTRANSACCION As Integer, TIPO As String) As Boolean
        Return Kardex_DAO.EnviarColasRabbitTransferencias(IDTRANSACCION, TIPO)
    End Function
    ''' <summary>
    ''' Listing and marking replenishments for the queue are separate calls with no link between
    ''' them here, so the caller must sequence them.
    ''' </summary>
    Public Shared Function ListarReposicionesParaEnviarColas() As DataTable
        Return Kardex_DAO.ListarReposicionesParaEnviarColas()
    End Function
    Public Shared Function ActualizarReposicionesParaEnviarColas(IDREPOSICION As String) As Boolean
        Return Kardex_DAO.ActualizarReposicionesParaEnviarColas(IDREPOSICION)
    End Function
    Public Shared Function Listar_Obsolescencia(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Kardex_DAO.Listar_Obsolescencia(Fecha_Inicio, Fecha_Fin)
    End Function
    Public Shared Function Actualiza_Imprimir_Externo(ByVal IdKardex As Integer) As Boolean
        Return Kardex_DAO.Actualiza_Imprimir_Externo(IdKardex)
    End Function
    Public Shared Function Actualiza_Folio_Externo(ByVal IdKardex As Integer, ByVal Folio As Integer) As Boolean
        Return Kardex_DAO.Actualiza_Folio_Externo(IdKardex, Folio)
    End Function
    Public Shared Function UbigeoDestino(IdAlmacenDestino As Integer) As Integer
        Return Kardex_DAO.UbigeoDestino(IdAlmacenDestino)
    End Function
    ''' <summary>
    ''' cantidad is an Integer, so fractional quantities cannot be passed, and the Decimal weight is
    ''' produced by the DAO.
    ''' </summary>
    Public Shared Function PesoBruto(cantidad As Integer, codigo_producto As String) As Decimal
        Return Kardex_DAO.PesoBruto(cantidad, codigo_producto)
    End Function
End Class
