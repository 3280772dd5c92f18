' Stand-in for the data tier: Compensacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Compensacion_DAO

    Public Shared Function Actualiza(BE As Compensacion_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Prov_Mov, Be_Vou, BE_Doc_Mov)
    End Function

    Public Shared Function Anula(IdCompensacion As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCompensacion, IdAuditoria, IdVoucher, IdAuditoria_Vou)
    End Function

    Public Shared Function Cambio_Cuenta_Partida_Concepto(IdCompensacion As Integer, IdAuditoria As Integer, Item As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Centro_Costo As String, IdAnexo As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCompensacion, IdAuditoria, Item, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Codigo_Estado)
    End Function

    Public Shared Function Cambio_Periodo(IdCompensacion As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Fecha As Date, Glosa As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCompensacion, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa, Codigo_Estado)
    End Function

    Public Shared Function Contabiliza(IdCompensacion As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCompensacion, IdAuditoria, Be_Vou, Codigo_Estado)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdCompensacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCompensacion)
    End Function

    Public Shared Function Nuevo(BE As Compensacion_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Prov_Mov, Be_Vou, BE_Doc_Mov)
    End Function

    Public Shared Function Obtener_Cabecera(IdCompensacion As Integer) As Compensacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCompensacion)
    End Function
End Class
