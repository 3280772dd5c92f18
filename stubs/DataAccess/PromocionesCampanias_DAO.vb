' Stand-in for the data tier: PromocionesCampanias_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class PromocionesCampanias_DAO

    Public Shared Function traerCampanias() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
