' Stand-in for the data tier: Generico_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Generico_DAO

    Public Shared Function ContarRegistro(Codigo_Generico As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Generico)
    End Function

    Public Shared Function ListarTodos_ListaPrecio(Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Nuevo(BE As Generico_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obetener_SedeCentral(Codigo_Generico As String, Con As String) As Generico_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Generico, Con)
    End Function
End Class
