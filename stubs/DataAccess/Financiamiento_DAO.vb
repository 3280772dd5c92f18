' Stand-in for the data tier: Financiamiento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Financiamiento_DAO

    Public Shared Function Actualiza(BE As Financiamiento_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Prov As List(Of Provision_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function

    Public Shared Function Anula(IdFinanciamiento As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdFinanciamiento, IdAuditoria, IdVoucher, IdAuditoria_Vou)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Anio As Integer, Mes As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes)
    End Function

    Public Shared Function Listar_Todos_Cuotas(IdFinanciamiento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdFinanciamiento)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdFinanciamiento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdFinanciamiento)
    End Function

    Public Shared Function Nuevo(BE As Financiamiento_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Prov As List(Of Provision_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function

    Public Shared Function Obtener_Cabecera(IdFinanciamiento As Integer) As Financiamiento_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdFinanciamiento)
    End Function
End Class
