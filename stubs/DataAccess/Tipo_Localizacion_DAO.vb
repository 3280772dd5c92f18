' Stand-in for the data tier: Tipo_Localizacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Tipo_Localizacion_DAO

    Public Shared Function Actualiza(BE As TipoLocalizacion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Tipo_Localizacion() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(be As TipoLocalizacion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function Obtener(idTipo_Localizacion As Integer) As TipoLocalizacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idTipo_Localizacion)
    End Function
End Class
