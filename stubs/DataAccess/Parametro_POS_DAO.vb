' Stand-in for the data tier: Parametro_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Parametro_POS_DAO

    Public Shared Function Actualiza(BE As Parametro_POS_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener() As Parametro_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
