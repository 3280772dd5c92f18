' Stand-in for the data tier: Taller_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Taller_DAO

    Public Shared Function lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
