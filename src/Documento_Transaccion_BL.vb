' Relays transaction-document work, including headers, details, payment movements, vouchers,
' withholdings, reports and numbering, to Documento_Transaccion_DAO through Shared functions that
' forward each argument unchanged. Results come back exactly as the DAO produces them: DataTable
' for listings, Documento_Transaccion_BE, Retencion_BE or Producto_BE for single lookups, Integer
' or Boolean for writes. Several names are overloaded, so the argument list alone picks the DAO
' method reached. The class keeps no state and catches nothing, so DAO exceptions reach the
' caller.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Only Shared members and no fields, so it is used without an instance.
''' </summary>
Public Class Documento_Transaccion_BL

    ''' <summary>
    ''' Three-argument overload; the nine-argument overload below calls a separate DAO overload and
    ''' is not built on this one.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Documento_Transaccion_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function


    ''' <summary>
    ''' BEKardexConsig and objCola default to Nothing and are forwarded as given; the Integer result
    ''' is the DAO's.
    ''' </summary>
    Public Shared Function Nuevo_Online(ByVal BE As Documento_Transaccion_BE, ByVal Be_Vou As Voucher_BE, ByVal BE_Kardex As Kardex_BE, ByVal BEMovimiento As List(Of Documento_Transaccion_BE.MovimientoBE), Optional ByVal BEKardexConsig As Kardex_BE = Nothing, Optional ByVal objCola As Object = Nothing) As Integer

        Return Documento_Transaccion_DAO.Nuevo_Online(BE, Be_Vou, BE_Kardex, BEMovimiento, BEKardexConsig, objCola)

    End Function
    ''' <summary>
    ''' Takes the Integer idref and returns the DAO's String.
    ''' </summary>
    Public Shared Function Obener_Documento_Referencia(ByVal idref As Integer) As String
        Return Documento_Transaccion_DAO.Obener_Documento_Referencia(idref)
    End Function

    Public Shared Function Obener_Documento_Referencia_de_un_Documento(ByVal iddocumento As Integer) As String
        Return Documento_Transaccion_DAO.Obener_Documento_Referencia_de_un_Documento(iddocumento)
    End Function
    Public Shared Function Verificar_Documento_en_Movimiento_documento(ByVal iddocumento As Integer) As String
        Return Documento_Transaccion_DAO.Verificar_Documento_en_Movimiento_documento(iddocumento)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Credito(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Documento_Transaccion_DAO.Listar_Todos_Cabecera_Credito(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    ''' <summary>
    ''' The five trailing Boolean flags are positional and of one type, so swapping two compiles
    ''' silently; naming them keeps each flag with its intended value.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String, ByVal Fecha As Date, ByVal Saldo_FG As Boolean, ByVal Saldo_T As Boolean, ByVal Saldo_D As Boolean, ByVal Ok As Boolean, ByVal Vendedor As Boolean) As DataTable
        Return Documento_Transaccion_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro, Fecha, Saldo_FG, Saldo_T, Saldo_D, Ok, Vendedor)
    End Function

    Public Shared Function liquidacionVentas(filtro As String) As DataTable
        Return Documento_Transaccion_DAO.liquidacionVentas(filtro)
    End Function

    ''' <summary>
    ''' Both ids are forwarded together and the DAO's Integer count is returned.
    ''' </summary>
    Public Shared Function Contar_Registro_Movimientos(ByVal IdTransaccion As Integer, ByVal IdCredito As Integer) As Integer
        Return Documento_Transaccion_DAO.Contar_Registro_Movimientos(IdTransaccion, IdCredito)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdTransaccion As Integer) As DataTable
        Return Documento_Transaccion_DAO.Listar_Todos_Detalles(IdTransaccion)
    End Function

    Public Shared Function Listar_Todos_Movimientos(ByVal IdTransaccion As Integer) As DataTable
        Return Documento_Transaccion_DAO.Listar_Todos_Movimientos(IdTransaccion)
    End Function

    ''' <summary>
    ''' Same parameters and optional defaults as Nuevo_Online; only the DAO method reached differs.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Transaccion_BE, ByVal Be_Vou As Voucher_BE, ByVal BE_Kardex As Kardex_BE, ByVal BEMovimiento As List(Of Documento_Transaccion_BE.MovimientoBE), Optional ByVal BEKArdexConsig As Kardex_BE = Nothing, Optional ByVal objCola As Object = Nothing) As Integer

        Return Documento_Transaccion_DAO.Nuevo(BE, Be_Vou, BE_Kardex, BEMovimiento, BEKArdexConsig, objCola)

    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdTransaccion As Integer) As Documento_Transaccion_BE
        Return Documento_Transaccion_DAO.Obtener_Cabecera(IdTransaccion)
    End Function

    Public Shared Function Obtener_Cabecera_Light(ByVal IdTransaccion As Integer) As Documento_Transaccion_BE
        Return Documento_Transaccion_DAO.Obtener_Cabecera_Light(IdTransaccion)
    End Function
    ''' <summary>
    ''' Resolves the Integer id from document code, series and number; its argument order is series
    ''' then number.
    ''' </summary>
    Public Shared Function Obener_Id_Transaccion(ByVal Codigo_Documento As String, ByVal Numero_Serie As Integer, ByVal Numero_Documento As Integer) As Integer
        Return Documento_Transaccion_DAO.Obener_Id_Transaccion(Codigo_Documento, Numero_Serie, Numero_Documento)
    End Function

    ''' <summary>
    ''' Four-argument overload; the one-argument Actualiza further down reaches a different DAO
    ''' overload.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Documento_Transaccion_BE, ByVal Be_Vou As Voucher_BE, ByVal BE_Kardex As Kardex_BE, ByVal BEmovimiento As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Documento_Transaccion_DAO.Actualiza(BE, Be_Vou, BE_Kardex, BEmovimiento)
    End Function

    ''' <summary>
    ''' When omitted, idvoucher_cobranza is forwarded as 0 and motivoAnulacion as its default;
    ''' nothing here checks the ids for consistency with each other.
    ''' </summary>
    Public Shared Function Anula(ByVal IdTransaccion As Integer, ByVal IdAuditoria As Integer, ByVal Documento As String, ByVal IdVoucher As Integer, ByVal IdAuditoria_Vou As Integer, ByVal IdKardex As Integer, ByVal IdAuditoria_Kardex As Integer, Optional ByVal idvoucher_cobranza As Integer = 0, Optional motivoAnulacion As String = "") As Boolean
        Return Documento_Transaccion_DAO.Anula(IdTransaccion, IdAuditoria, Documento, IdVoucher, IdAuditoria_Vou, IdKardex, IdAuditoria_Kardex, idvoucher_cobranza, motivoAnulacion)
    End Function

    ''' <summary>
    ''' Takes only the three ids; the Boolean comes straight from the DAO.
    ''' </summary>
    Public Shared Function Elimina(ByVal IdTransaccion As Integer, ByVal IdVoucher As Integer, ByVal IdKardex As Integer) As Boolean
        Return Documento_Transaccion_DAO.Elimina(IdTransaccion, IdVoucher, IdKardex)
    End Function


    ''' <summary>
    ''' guardaRetencionEcuador and actualizaRetencionEcuador share a signature; the caller's choice
    ''' of name decides whether the DAO save or update method runs.
    ''' </summary>
    Public Shared Function guardaRetencionEcuador(ByVal be As Retencion_BE, bemov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Documento_Transaccion_DAO.guardaRetencionEcuador(be, bemov)
    End Function

    Public Shared Function actualizaRetencionEcuador(ByVal be As Retencion_BE, bemov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Documento_Transaccion_DAO.actualizaRetencionEcuador(be, bemov)
    End Function


    ''' <summary>
    ''' traerRetencion returns one Retencion_BE for an id, while traerRetenciones returns a
    ''' DataTable for a date range.
    ''' </summary>
    Public Shared Function traerRetencion(ByVal idtransaccion As Integer) As Retencion_BE
        Return Documento_Transaccion_DAO.traerRetencion(idtransaccion)
    End Function

    Public Shared Function traerRetenciones(ByVal fechaInicio As Date, ByVal fechaFin As Date) As DataTable
        Return Documento_Transaccion_DAO.traerRetenciones(fechaInicio, fechaFin)
    End Function


    ''' <summary>
    ''' No return type is declared, so the result is Object and callers must convert it themselves.
    ''' </summary>
    Public Shared Function registraMovimientos(ByVal movimientos As List(Of Documento_Transaccion_BE.MovimientoBE))
        Return Documento_Transaccion_DAO.registraMovimientos(movimientos)
    End Function


    Public Shared Function ListaTodosMovimientosPorOD(ByVal iddistribucion As Integer) As DataTable
        Return Documento_Transaccion_DAO.ListaTodosMovimientosPorOD(iddistribucion)
    End Function

    ''' <summary>
    ''' Date range plus idvendedor, forwarded in that order.
    ''' </summary>
    Public Shared Function ListaTodosMovimientosPorFechas(ByVal desde As Date, ByVal hasta As Date, ByVal idvendedor As Integer) As DataTable
        Return Documento_Transaccion_DAO.ListaTodosMovimientosPorFechas(desde, hasta, idvendedor)
    End Function

    Public Shared Function estadoCuentaPorPersona(ByVal idpersona As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return Documento_Transaccion_DAO.estadoCuentaPorPersona(idpersona, desde, hasta, filtro)
    End Function

    ''' <summary>
    ''' The vendor id is named idvedendor here and goes first, before the dates.
    ''' </summary>
    Public Shared Function ComisionesPorVendedorPorFechas(ByVal idvedendor As Integer, ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return Documento_Transaccion_DAO.ComisionesPorVendedorPorFechas(idvedendor, desde, hasta)
    End Function

    Public Shared Function recordPorClientesPorFechas(ByVal idvedendor As Integer, ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return Documento_Transaccion_DAO.recordPorClientesPorFechas(idvedendor, desde, hasta)
    End Function


    ''' <summary>
    ''' Returns a Producto_BE found by sku, looked up through the transaction DAO.
    ''' </summary>
    Public Shared Function buscaSkuPedidoInterno(ByVal sku As String) As Producto_BE
        Return Documento_Transaccion_DAO.buscaSkuPedidoInterno(sku)
    End Function

    ''' <summary>
    ''' movimiento is an Integer passed beside IdTransaccion, forwarded together.
    ''' </summary>
    Public Shared Function EliminaMovimiento(ByVal IdTransaccion As Integer, ByVal movimiento As Integer) As Boolean
        Return Documento_Transaccion_DAO.EliminaMovimiento(IdTransaccion, movimiento)
    End Function

    Public Shared Function estadoCuentaPorVendedor(ByVal idvendedor As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return Documento_Transaccion_DAO.estadoCuentaPorVendedor(idvendedor, desde, hasta, filtro)
    End Function

    ''' <summary>
    ''' Returns the DAO's Integer rather than a Boolean, unlike the other voucher updates below.
    ''' </summary>
    Public Shared Function actualizaVoucher(ByVal IdTransaccion As Integer, ByVal Idvoucher As Integer) As Integer
        Return Documento_Transaccion_DAO.actualizaVoucher(IdTransaccion, Idvoucher)
    End Function

    ''' <summary>
    ''' One-argument overload: only the entity goes to the DAO, with no voucher, kardex or movement
    ''' list.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Transaccion_BE) As Integer

        Return Documento_Transaccion_DAO.Nuevo(BE)

    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_Transaccion_BE) As Boolean
        Return Documento_Transaccion_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' actualizaVoucherCobranza and actualizaVoucherCobranzaCredito share a signature; only the DAO
    ''' method reached differs.
    ''' </summary>
    Public Shared Function actualizaVoucherCobranza(ByVal IdTransaccion As Integer, ByVal Movimiento As Integer, ByVal Idvoucher As Integer, ByVal Fecha As Date) As Boolean
        Return Documento_Transaccion_DAO.actualizaVoucherCobranza(IdTransaccion, Movimiento, Idvoucher, Fecha)
    End Function

    Public Shared Function actualizaVoucherCobranzaCredito(ByVal IdTransaccion As Integer, ByVal Movimiento As Integer, ByVal Idvoucher As Integer, ByVal Fecha As Date) As Boolean
        Return Documento_Transaccion_DAO.actualizaVoucherCobranzaCredito(IdTransaccion, Movimiento, Idvoucher, Fecha)
    End Function



    ''' <summary>
    ''' Returns a Boolean for the id, date and movement given, taken directly from the DAO.
    ''' </summary>
    Public Shared Function ObtenerFecha(ByVal idTransaccion As Integer, ByVal Fecha As Date, ByVal Movimiento As Integer) As Boolean
        Return Documento_Transaccion_DAO.ObtenerFecha(idTransaccion, Fecha, Movimiento)
    End Function

    Public Shared Function traerTiposNC(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Documento_Transaccion_DAO.traerTiposNC(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    ''' <summary>
    ''' Builds nothing here; the String is whatever Documento_Transaccion_DAO.SetNumeroDocumento
    ''' returns from these four values.
    ''' </summary>
    Public Shared Function SetNumeroDocumento(ByVal Codigo_Documento_SUNAT As String, ByVal NroSerie As Integer, ByVal NroDocumento As Integer, ByVal Documento_Referencia As String) As String
        Return Documento_Transaccion_DAO.SetNumeroDocumento(Codigo_Documento_SUNAT, NroSerie, NroDocumento, Documento_Referencia)
    End Function

    Public Shared Function ResumenFacturaElectronica(ByVal nroDocumento As String) As Boolean
        Return Documento_Transaccion_DAO.ResumenFacturaElectronica(nroDocumento)
    End Function

    ''' <summary>
    ''' Returns a DataSet, the only method here doing so, filled by the DAO from the passed entity.
    ''' </summary>
    Public Shared Function ImprimirFacturaElectronica(ByVal BE As Documento_Transaccion_BE) As DataSet
        Return Documento_Transaccion_DAO.ImprimirFacturaElectronica(BE)
    End Function

    Public Shared Function ListaMillasBenefit(ByVal fechainicio As Date, ByVal fechafin As Date) As DataTable
        Return Documento_Transaccion_DAO.ListaMillasBenefit(fechainicio, fechafin)
    End Function

    Public Shared Function VentasFormasPago(ByVal fechainicio As Date, ByVal fechafin As Date) As DataTable
        Return Documento_Transaccion_DAO.VentasFormasPago(fechainicio, fechafin)
    End Function

End Class
