' Stand-in for the data tier: Admision_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Admision_DAO

    Public Shared Function Actualiza(BE As Admision_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Elimina(Codigo_Admision As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Admision)
    End Function

    Public Shared Function Listar_Todos(Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Admision_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Admision As Integer) As Admision_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Admision)
    End Function
End Class
