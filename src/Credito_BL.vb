' Exposes credit operations as shared pass-throughs to Credito_DAO. Listing goes from headers over
' a date range, with or without a text filter, down to one credit's detail lines and instalments.
' Create and update bundle the credit header with its provision movements, voucher, documents and
' document movements in a single call. Annulment and period change carry both the credit id and a
' voucher id, each with its own audit id. Posting and account reassignment pass a Voucher_BE with
' a status code instead.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Credito_BL

    ''' <summary>
    ''' Like Listar_Todos_Cabecera but also passes a text filter, to a separate DAO method.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera_CRED(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable

        Dim dt = Credito_DAO.Listar_Todos_Cabecera_CRED(Fecha_Inicio, Fecha_Fin, Filtro)

        Return dt

    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable

        Dim dt = Credito_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin)

        Return dt

    End Function

    Public Shared Function Listar_Todos_Detalles(IdCredito As Integer) As DataTable

        Dim dt = Credito_DAO.Listar_Todos_Detalles(IdCredito)

        Return dt

    End Function

    Public Shared Function Listar_Todos_Cuotas(IdCredito As Integer) As DataTable

        Dim dt = Credito_DAO.Listar_Todos_Cuotas(IdCredito)

        Return dt

    End Function

    ''' <summary>
    ''' Returns the new credit's id as given by the DAO; all five arguments go in one call.
    ''' </summary>
    Public Shared Function Nuevo(BE As Credito_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Doc As List(Of Documento_Transaccion_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer

        Dim IdRegistro As Integer = Credito_DAO.Nuevo(BE, BE_Prov_Mov, Be_Vou, BE_Doc, BE_Doc_Mov)

        Return IdRegistro

    End Function

    Public Shared Function Obtener_Cabecera(IdCredito As Integer) As Credito_BE
        Dim BE As Credito_BE = Credito_DAO.Obtener_Cabecera(IdCredito)
        Return BE
    End Function

    Public Shared Function Obtener_Numero_Documento(IdCredito As Integer) As Integer
        Dim IdRegistro As Integer = Credito_DAO.Obtener_Numero_Documento(IdCredito)
        Return IdRegistro
    End Function

    Public Shared Function Actualiza(BE As Credito_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Doc As List(Of Documento_Transaccion_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Credito_DAO.Actualiza(BE, BE_Prov_Mov, Be_Vou, BE_Doc, BE_Doc_Mov)
    End Function


    ''' <summary>
    ''' Takes the credit and its voucher separately, each paired with its own audit id.
    ''' </summary>
    Public Shared Function Anula(IdCredito As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer) As Boolean
        Return Credito_DAO.Anula(IdCredito, IdAuditoria, IdVoucher, IdAuditoria_Vou)
    End Function

    ''' <summary>
    ''' Passes the new date, both the credit and voucher ids with their audit ids, a Voucher_BE,
    ''' gloss text and a status code in one DAO call.
    ''' </summary>
    Public Shared Function Cambio_Periodo(Fecha As Date, IdCredito As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Glosa As String, Codigo_Estado As String) As Boolean
        Return Credito_DAO.Cambio_Periodo(Fecha, IdCredito, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Glosa, Codigo_Estado)
    End Function

    Public Shared Function Contabiliza(IdCredito As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return Credito_DAO.Contabiliza(IdCredito, IdAuditoria, Be_Vou, Codigo_Estado)
    End Function

    ''' <summary>
    ''' Targets one line by IdCredito plus Secuencia. It sends Cuenta, Partida, Codigo_Concepto,
    ''' Centro_Costo, IdAnexo and the work-area and approval fields, together with a Voucher_BE and
    ''' status code, in one DAO call.
    ''' </summary>
    Public Shared Function Cambio_Cuenta_Partida_Concepto(IdCredito As Integer, IdAuditoria As Integer, Secuencia As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Centro_Costo As String, IdAnexo As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String, Area_Trabajo As Integer, Area_Trabajo_Gasto_Aprobacion As Integer, Codigo_Usuario_Gasto_Aprobacion As String) As Boolean
        Return Credito_DAO.Cambio_Cuenta_Partida_Concepto(IdCredito, IdAuditoria, Secuencia, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Codigo_Estado, Area_Trabajo, Area_Trabajo_Gasto_Aprobacion, Codigo_Usuario_Gasto_Aprobacion)
    End Function

End Class
