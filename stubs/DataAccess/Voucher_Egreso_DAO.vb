' Stand-in for the data tier: Voucher_Egreso_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Voucher_Egreso_DAO

    Public Shared Function Actualiza(BE As Voucher_Egreso_BE, TB As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TB)
    End Function

    Public Shared Function Anula(Codigo_Voucher_Egreso As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Voucher_Egreso, IdAuditoria)
    End Function

    Public Shared Function Listar_Todos(Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio)
    End Function

    Public Shared Function Nuevo(BE As Voucher_Egreso_BE, TB As DataTable) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TB)
    End Function

    Public Shared Function Obtener(Codigo_Voucher_Egreso As Integer) As Voucher_Egreso_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Voucher_Egreso)
    End Function
End Class
