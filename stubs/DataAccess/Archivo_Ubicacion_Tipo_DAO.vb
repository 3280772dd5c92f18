' Stand-in for the data tier: Archivo_Ubicacion_Tipo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Archivo_Ubicacion_Tipo_DAO

    Public Shared Function Actualiza(BE As Archivo_Ubicacion_Tipo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(idubicacion_tipo As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idubicacion_tipo)
    End Function

    Public Shared Function Eliminar(idubicacion_tipo As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idubicacion_tipo)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Archivo_Ubicacion_Tipo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idubicacion_tipo As Integer) As Archivo_Ubicacion_Tipo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idubicacion_tipo)
    End Function
End Class
