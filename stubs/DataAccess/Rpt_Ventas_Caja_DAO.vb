' Stand-in for the data tier: Rpt_Ventas_Caja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Ventas_Caja_DAO

    Public Shared Function Listar_Todos_Factura(Flag_Vista_Diseno As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Vista_Diseno)
    End Function
End Class
