' Stand-in for the data tier: ReposicionesLocalRutas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesLocalRutas_DAO

    Public Shared Function ActualizaLocalRutas(dtRutas As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), dtRutas)
    End Function

    Public Shared Function CargarRutas(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function
End Class
