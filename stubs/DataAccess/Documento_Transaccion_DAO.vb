' Stand-in for the data tier: Documento_Transaccion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Transaccion_DAO

    Public Shared Function Actualiza(BE As Documento_Transaccion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza(BE As Documento_Transaccion_BE, Be_Vou As Voucher_BE, BE_Kardex As Kardex_BE, BEmovimiento As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Be_Vou, BE_Kardex, BEmovimiento)
    End Function

    Public Shared Function actualizaRetencionEcuador(be As Retencion_BE, bemov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be, bemov)
    End Function

    Public Shared Function actualizaVoucher(IdTransaccion As Integer, Idvoucher As Integer) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdTransaccion, Idvoucher)
    End Function

    Public Shared Function actualizaVoucherCobranza(IdTransaccion As Integer, Movimiento As Integer, Idvoucher As Integer, Fecha As Date) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdTransaccion, Movimiento, Idvoucher, Fecha)
    End Function

    Public Shared Function actualizaVoucherCobranzaCredito(IdTransaccion As Integer, Movimiento As Integer, Idvoucher As Integer, Fecha As Date) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdTransaccion, Movimiento, Idvoucher, Fecha)
    End Function

    Public Shared Function Anula(IdTransaccion As Integer, IdAuditoria As Integer, Documento As String, IdVoucher As Integer, IdAuditoria_Vou As Integer, IdKardex As Integer, IdAuditoria_Kardex As Integer, idvoucher_cobranza As Integer, motivoAnulacion As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdTransaccion, IdAuditoria, Documento, IdVoucher, IdAuditoria_Vou, IdKardex, IdAuditoria_Kardex, idvoucher_cobranza, motivoAnulacion)
    End Function

    Public Shared Function buscaSkuPedidoInterno(sku As String) As Producto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), sku)
    End Function

    Public Shared Function ComisionesPorVendedorPorFechas(idvedendor As Integer, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idvedendor, desde, hasta)
    End Function

    Public Shared Function Contar_Registro_Movimientos(IdTransaccion As Integer, IdCredito As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion, IdCredito)
    End Function

    Public Shared Function Elimina(IdTransaccion As Integer, IdVoucher As Integer, IdKardex As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdTransaccion, IdVoucher, IdKardex)
    End Function

    Public Shared Function EliminaMovimiento(IdTransaccion As Integer, movimiento As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdTransaccion, movimiento)
    End Function

    Public Shared Function estadoCuentaPorPersona(idpersona As Integer, desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona, desde, hasta, filtro)
    End Function

    Public Shared Function estadoCuentaPorVendedor(idvendedor As Integer, desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idvendedor, desde, hasta, filtro)
    End Function

    Public Shared Function guardaRetencionEcuador(be As Retencion_BE, bemov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be, bemov)
    End Function

    Public Shared Function ImprimirFacturaElectronica(BE As Documento_Transaccion_BE) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function liquidacionVentas(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ListaMillasBenefit(fechainicio As Date, fechafin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fechainicio, fechafin)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String, Fecha As Date, Saldo_FG As Boolean, Saldo_T As Boolean, Saldo_D As Boolean, Ok As Boolean, Vendedor As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro, Fecha, Saldo_FG, Saldo_T, Saldo_D, Ok, Vendedor)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Credito(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdTransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function

    Public Shared Function Listar_Todos_Movimientos(IdTransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function

    Public Shared Function ListaTodosMovimientosPorFechas(desde As Date, hasta As Date, idvendedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idvendedor)
    End Function

    Public Shared Function ListaTodosMovimientosPorOD(iddistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddistribucion)
    End Function

    Public Shared Function Nuevo(BE As Documento_Transaccion_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo(BE As Documento_Transaccion_BE, Be_Vou As Voucher_BE, BE_Kardex As Kardex_BE, BEMovimiento As List(Of Documento_Transaccion_BE.MovimientoBE), BEKardexConsig As Kardex_BE, objCola As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Be_Vou, BE_Kardex, BEMovimiento, BEKardexConsig, objCola)
    End Function

    Public Shared Function Nuevo_Online(BE As Documento_Transaccion_BE, Be_Vou As Voucher_BE, BE_Kardex As Kardex_BE, BEMovimiento As List(Of Documento_Transaccion_BE.MovimientoBE), BEKardexConsig As Kardex_BE, objCola As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Be_Vou, BE_Kardex, BEMovimiento, BEKardexConsig, objCola)
    End Function

    Public Shared Function Obener_Documento_Referencia(idref As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idref)
    End Function

    Public Shared Function Obener_Documento_Referencia_de_un_Documento(iddocumento As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddocumento)
    End Function

    Public Shared Function Obener_Id_Transaccion(Codigo_Documento As String, Numero_Serie As Integer, Numero_Documento As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Numero_Serie, Numero_Documento)
    End Function

    Public Shared Function ObtenerFecha(idTransaccion As Integer, Fecha As Date, Movimiento As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idTransaccion, Fecha, Movimiento)
    End Function

    Public Shared Function Obtener_Cabecera(IdTransaccion As Integer) As Documento_Transaccion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function

    Public Shared Function Obtener_Cabecera_Light(IdTransaccion As Integer) As Documento_Transaccion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function

    Public Shared Function recordPorClientesPorFechas(idvedendor As Integer, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idvedendor, desde, hasta)
    End Function

    Public Shared Function registraMovimientos(movimientos As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), movimientos)
    End Function

    Public Shared Function ResumenFacturaElectronica(nroDocumento As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), nroDocumento)
    End Function

    Public Shared Function SetNumeroDocumento(Codigo_Documento_SUNAT As String, NroSerie As Integer, NroDocumento As Integer, Documento_Referencia As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento_SUNAT, NroSerie, NroDocumento, Documento_Referencia)
    End Function

    Public Shared Function traerRetencion(idtransaccion As Integer) As Retencion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function traerRetenciones(fechaInicio As Date, fechaFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fechaInicio, fechaFin)
    End Function

    Public Shared Function traerTiposNC(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function VentasFormasPago(fechainicio As Date, fechafin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fechainicio, fechafin)
    End Function

    Public Shared Function Verificar_Documento_en_Movimiento_documento(iddocumento As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddocumento)
    End Function
End Class
