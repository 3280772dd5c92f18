' Stand-in for the data tier: Configuracion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Configuracion_DAO

    Public Shared Function Actualiza(BE As Configuracion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function eliminarConfiguracion(IdTabla As String, IdItem As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdTabla, IdItem)
    End Function

    Public Shared Function Listar_Configuracion_filtros(IdTabla As String, IdItem As String, vcValor As String, vcAbreviatura As String, bEstado As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTabla, IdItem, vcValor, vcAbreviatura, bEstado)
    End Function

    Public Shared Function Listar_Todas_Configuraciones() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Configuracion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
