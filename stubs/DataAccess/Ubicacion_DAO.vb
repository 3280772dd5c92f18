' Stand-in for the data tier: Ubicacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Ubicacion_DAO

    Public Shared Function Actualiza(BE As Ubicacion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Ubicacion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Ubicacion As Integer) As Ubicacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Ubicacion)
    End Function
End Class
