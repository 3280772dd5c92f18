' Stand-in for the data tier: Modelo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Modelo_DAO

    Public Shared Function Actualiza(BE As Modelo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Modelo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Modelo As Integer) As Modelo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Modelo)
    End Function
End Class
