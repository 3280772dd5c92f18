' Stand-in for the data tier: ActualizacionDatos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ActualizacionDatos_DAO

    Public Shared Function Actualizar(BE As ActualizacionDatos_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
