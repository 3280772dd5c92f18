' Producto_POS_BL forwards product queries and writes to Producto_POS_DAO. These cover filtered
' searches, price-list listings, barcode lookup, category listing, central-site reads and
' Importar_Nuevos. Nuevo and ContarRegistro also take Flag_SC, and Obetener_SedeCentral takes a
' Con string; both are passed along unchanged. No method here validates, caches or combines
' results.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


Public Class Producto_POS_BL

    ''' <summary>
    ''' Eight filters reach Producto_POS_DAO.Listar_Todos in the same order. CodigoTemporada and
    ''' Codigo_Marca are Integers, but the other codes are all strings, so swapping two string codes
    ''' still compiles and silently changes the search.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, _
                                        ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, _
                                        ByVal CodigoTemporada As Integer, _
                                        ByVal Codigo_Marca As Integer, _
                                        ByVal Codigo_Producto As String, _
                                        ByVal Codigo_Estado As String) As DataTable

        Return Producto_POS_DAO.Listar_Todos(Filtro, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, CodigoTemporada, Codigo_Marca, Codigo_Producto, Codigo_Estado)

    End Function

    Public Shared Function Obtener(ByVal Codigo_Producto As String) As Producto_POS_BE

        Return Producto_POS_DAO.Obtener(Codigo_Producto)

    End Function

    Public Shared Function Actualiza(ByVal BE As Producto_POS_BE) As Boolean

        Return Producto_POS_DAO.Actualiza(BE)

    End Function
    ''' <summary>
    ''' Metodo que Llama a la Capa de DAO para Registrar el Objeto Producto Generico
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Producto_POS_BE, ByVal Flag_SC As Boolean) As Boolean

        ' ContarRegistro takes the same Flag_SC. A count taken before Nuevo should pass the same
        ' flag value, so that both calls reach the DAO with matching arguments.
        Return Producto_POS_DAO.Nuevo(BE, Flag_SC)

    End Function
    ''' <summary>
    ''' Metodo que Llama a la Capa de DAO para Obtener la Cantidad de Registro
    ''' </summary>
    Public Shared Function ContarRegistro(ByVal Codigo_Producto As String, ByVal Flag_SC As Boolean) As Integer

        Return Producto_POS_DAO.ContarRegistro(Codigo_Producto, Flag_SC)

    End Function

    ''' <summary>
    ''' Codigo_Linea, Codigo_Temporada and Codigo_Marca arrive here as String arrays. This differs
    ''' from Listar_Todos, where temporada and marca are single Integers.
    ''' </summary>
    Public Shared Function ListarTodos_ListaPrecio(ByVal Codigo_Categoria As String, ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String, ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable

        Return Producto_POS_DAO.ListarTodos_ListaPrecio(Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda)

    End Function

    ''' <summary>
    ''' The Obetener_SedeCentral name matches the DAO method exactly, so renaming either side breaks
    ''' this call. Con is forwarded untouched.
    ''' </summary>
    Public Shared Function Obetener_SedeCentral(ByVal Codigo_Producto As String, ByVal Con As String) As Producto_POS_BE

        Return Producto_POS_DAO.Obetener_SedeCentral(Codigo_Producto, Con)

    End Function

    ''' <summary>
    ''' Importar_Nuevos takes no arguments. What is imported, and from where, is decided entirely
    ''' inside Producto_POS_DAO.Importar_Nuevos.
    ''' </summary>
    Public Shared Function Importar_Nuevos() As Boolean

        Return Producto_POS_DAO.Importar_Nuevos()

    End Function


    ''' <summary>
    ''' This returns a DataTable rather than one Producto_POS_BE. A barcode may therefore yield zero
    ''' or several rows, and the caller must handle each case.
    ''' </summary>
    Public Shared Function ListarProd_CodBarras(ByVal Codigo_Barras As String) As DataTable

        Return Producto_POS_DAO.ListarProd_CodBarras(Codigo_Barras)

    End Function


    ''' <summary>
    ''' Lista los productos por categoria
    ''' </summary>
    Public Shared Function ListaProductos(ByVal Codigo_Categoria As String) As DataTable

        Return Producto_POS_DAO.ListaProductos(Codigo_Categoria)

    End Function
    ''' <summary>
    ''' Obtener un prducto para grabar su 
    ''' </summary>
    Public Shared Function Obtener_Producto(ByVal Codigo_Producto As String) As Producto_POS_BE

        ' Obtener_Producto calls the same Producto_POS_DAO.Obtener as Obtener, so both behave
        ' alike for a given Codigo_Producto.
        Return Producto_POS_DAO.Obtener(Codigo_Producto)

    End Function

End Class
