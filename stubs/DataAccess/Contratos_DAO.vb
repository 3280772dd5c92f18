' Stand-in for the data tier: Contratos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Contratos_DAO

    Public Shared Function actualizar(BE As Contratros_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerContratoPorID(idcontrato As Integer) As Contratros_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcontrato)
    End Function
End Class
