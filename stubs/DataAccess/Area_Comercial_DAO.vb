' Stand-in for the data tier: Area_Comercial_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Area_Comercial_DAO

    Public Shared Function Actualiza(BE As Mantenimiento_BE.AreaBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Eliminar(idZona As Integer, idArea As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idZona, idArea)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Mantenimiento_BE.AreaBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idZona As Integer, idArea As Integer) As Mantenimiento_BE.AreaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idZona, idArea)
    End Function
End Class
