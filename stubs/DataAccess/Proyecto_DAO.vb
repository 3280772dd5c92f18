' Stand-in for the data tier: Proyecto_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Proyecto_DAO

    Public Shared Function Actualiza(BE As Proyecto_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Proyecto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Proyecto As Integer) As Proyecto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Proyecto)
    End Function

    Public Shared Function proyectosPorUSuario(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function
End Class
