' Stand-in for the data tier: Producto_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Producto_POS_DAO

    Public Shared Function Actualiza(BE As Producto_POS_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ContarRegistro(Codigo_Producto As String, Flag_SC As Boolean) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto, Flag_SC)
    End Function

    Public Shared Function Importar_Nuevos() As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaProductos(Codigo_Categoria As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria)
    End Function

    Public Shared Function ListarProd_CodBarras(Codigo_Barras As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Barras)
    End Function

    Public Shared Function ListarTodos_ListaPrecio(Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Listar_Todos(Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, CodigoTemporada As Integer, Codigo_Marca As Integer, Codigo_Producto As String, Codigo_Estado As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, CodigoTemporada, Codigo_Marca, Codigo_Producto, Codigo_Estado)
    End Function

    Public Shared Function Nuevo(BE As Producto_POS_BE, Flag_SC As Boolean) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC)
    End Function

    Public Shared Function Obetener_SedeCentral(Codigo_Producto As String, Con As String) As Producto_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto, Con)
    End Function

    Public Shared Function Obtener(Codigo_Producto As String) As Producto_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function
End Class
