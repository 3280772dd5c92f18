' Stand-in for the data tier: ParametroInventarios_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ParametroInventarios_DAO

    Public Shared Function Actualiza(BE As ParametroInventarios_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevo() As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener() As ParametroInventarios_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
