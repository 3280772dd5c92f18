' Business-layer entry point for compensation documents; every method passes its arguments in the
' same order to the same-named Compensacion_DAO method and returns the result as is. Headers are
' listed by a date range plus a filter string, and their details are listed by the header's
' integer id. Most write operations carry a Voucher_BE or a voucher id with its own auditing id
' next to the compensation's ids. As a result, the accounting voucher is always handed to the DAO
' together with the compensation whose state is changing.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Compensacion_BL

#Region " Buscar "

    ''' <summary>
    ''' Both dates and the filter go to the DAO as given, so an inverted range or an empty filter is
    ''' not rejected here.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return Compensacion_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    ''' <summary>
    ''' The id comes from a header row, for example one returned by Listar_Todos_Cabecera.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdCompensacion As Integer) As DataTable
        Return Compensacion_DAO.Listar_Todos_Detalles(IdCompensacion)
    End Function

#End Region

    ''' <summary>
    ''' Header, provision movements, voucher and document-transaction movements travel together in
    ''' one DAO call. The Integer result is returned untouched, unlike the Boolean from Actualiza.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Compensacion_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal Be_Vou As Voucher_BE, ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return Compensacion_DAO.Nuevo(BE, BE_Prov_Mov, Be_Vou, BE_Doc_Mov)
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdCompensacion As Integer) As Compensacion_BE
        Return Compensacion_DAO.Obtener_Cabecera(IdCompensacion)
    End Function

    ''' <summary>
    ''' Takes the same four inputs as Nuevo in the same order but yields a Boolean. The lists are
    ''' handed over by reference, not copied first.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Compensacion_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal Be_Vou As Voucher_BE, ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Compensacion_DAO.Actualiza(BE, BE_Prov_Mov, Be_Vou, BE_Doc_Mov)
    End Function

    ''' <summary>
    ''' Needs two id pairs: the compensation with its auditing id and the voucher with its own
    ''' auditing id. All four are Integers forwarded positionally, so a swapped pair is not detected
    ''' in this layer.
    ''' </summary>
    Public Shared Function Anula(ByVal IdCompensacion As Integer, _
                                 ByVal IdAuditoria As Integer, _
                                 ByVal IdVoucher As Integer, _
                                 ByVal IdAuditoria_Vou As Integer) As Boolean
        Return Compensacion_DAO.Anula(IdCompensacion, IdAuditoria, IdVoucher, IdAuditoria_Vou)
    End Function

    ''' <summary>
    ''' The state code and voucher entity are forwarded as given; no allowed-state check happens
    ''' before the DAO call.
    ''' </summary>
    Public Shared Function Contabiliza(ByVal IdCompensacion As Integer, ByVal IdAuditoria As Integer, _
                                      ByVal Be_Vou As Voucher_BE, _
                                      ByVal Codigo_Estado As String) As Boolean
        Return Compensacion_DAO.Contabiliza(IdCompensacion, IdAuditoria, Be_Vou, Codigo_Estado)
    End Function

    ''' <summary>
    ''' Combines the voucher id pair used by Anula with a Voucher_BE, a new date, a gloss and a
    ''' state code, all passed to the DAO in this exact order.
    ''' </summary>
    Public Shared Function Cambio_Periodo(ByVal IdCompensacion As Integer, _
                                          ByVal IdAuditoria As Integer, _
                                          ByVal IdVoucher As Integer, _
                                          ByVal IdAuditoria_Vou As Integer, _
                                          ByVal Be_Vou As Voucher_BE, _
                                          ByVal Fecha As Date, _
                                          ByVal Glosa As String, _
                                          ByVal Codigo_Estado As String) As Boolean
        Return Compensacion_DAO.Cambio_Periodo(IdCompensacion, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa, Codigo_Estado)
    End Function

    ''' <summary>
    ''' Item, account, partida, concept code, cost centre and annex id are passed with the voucher
    ''' and state code unchanged. Centro_Costo and Cuenta are strings while Codigo_Concepto and
    ''' IdAnexo are Integers, so argument order matters when calling.
    ''' </summary>
    Public Shared Function Cambio_Cuenta_Partida_Concepto(ByVal IdCompensacion As Integer, _
                                          ByVal IdAuditoria As Integer, _
                                          ByVal Item As Integer, _
                                          ByVal Cuenta As String, _
                                          ByVal Partida As String, _
                                          ByVal Codigo_Concepto As Integer, _
                                          ByVal Centro_Costo As String, _
                                          ByVal IdAnexo As Integer, _
                                          ByVal Be_Vou As Voucher_BE, _
                                          ByVal Codigo_Estado As String) As Boolean
        Return Compensacion_DAO.Cambio_Cuenta_Partida_Concepto(IdCompensacion, IdAuditoria, Item, Cuenta, _
                                                  Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Codigo_Estado)
    End Function

End Class
