' Stand-in for the data tier: Localizacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Localizacion_DAO

    Public Shared Function Listar_Localizacion() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Sucursal() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(be As Localizacion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function Obtener(idLocalizacion As Integer) As Localizacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idLocalizacion)
    End Function
End Class
