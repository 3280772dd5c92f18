' Stand-in for the data tier: Sede_Central_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Sede_Central_DAO

    Public Shared Function Obtener() As Sede_Central_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
