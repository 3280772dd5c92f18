' Stand-in for the data tier: Telas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Telas_DAO

    Public Shared Function actualizarComposicion(BE As Telas_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevo(BE As Telas_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
