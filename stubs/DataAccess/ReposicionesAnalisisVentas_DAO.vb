' Stand-in for the data tier: ReposicionesAnalisisVentas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesAnalisisVentas_DAO

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function
End Class
