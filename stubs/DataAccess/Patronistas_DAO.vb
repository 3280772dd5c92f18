' Stand-in for the data tier: Patronistas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Patronistas_DAO

    Public Shared Function Actualiza(BE As Patronistas_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Patronistas_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(codigo_patronista As Integer) As Patronistas_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_patronista)
    End Function
End Class
