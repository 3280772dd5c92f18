' Stand-in for the data tier: Area_Trabajo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Area_Trabajo_DAO

    Public Shared Function Actualiza(BE As Area_Trabajo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(area_trabajo As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), area_trabajo)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Detalles(Codigo_Usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Function Nuevo(BE As Area_Trabajo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Area_Trabajo As String) As Area_Trabajo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Area_Trabajo)
    End Function
End Class
