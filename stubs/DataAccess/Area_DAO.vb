' Stand-in for the data tier: Area_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Area_DAO

    Public Shared Function Actualiza(BE As Mantenimiento_BE.AreaBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Eliminar(idArea As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idArea)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Mantenimiento_BE.AreaBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idArea As Integer) As Mantenimiento_BE.AreaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idArea)
    End Function
End Class
