' Shared pass-through for price lists that calls two data-access classes and uses two entity
' types. Every method forwards its arguments unchanged and returns the DAO result. Header, item,
' per-product lookups, nuevo, Lista_CB and the three-argument Actualiza use ListaPrecio_DAO. The
' product and generic detail filters, the discount lists, the MN and ME prices, Obener_Dscto and
' the five-argument Actualiza use Lista_Precio_DAO. Check which DAO a method reaches before
' editing it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ListaPrecio_BL

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return ListaPrecio_DAO.Listar_Todos_Cabecera()
    End Function
    Public Shared Function Listar_Todos_Cabecera_maestros() As DataTable
        Return ListaPrecio_DAO.Listar_Todos_Cabecera_maestros()
    End Function

    ''' <summary>
    ''' The Codigo_Linea, Codigo_Temporada and Codigo_Marca arrays are passed as references to the
    ''' caller's own array objects, so the DAO sees those same arrays. Tipo_Busqueda and Flag_SC are
    ''' forwarded untouched.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Productos(ByVal Codigo_Lista As Integer, ByVal Codigo_Categoria As String,
                                                           ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String,
                                                           ByVal Filtro As String,
                                                           ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Flag_SC As Boolean) As DataTable
        Return Lista_Precio_DAO.Listar_Todos_Detalles_Productos(Codigo_Lista, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, Flag_SC)
    End Function
    ''' <summary>
    ''' filtro is optional and forwarded as received, together with both ids.
    ''' </summary>
    Public Shared Function traerListaPreciosDetalleItem(idlista As Integer, idprecio As Integer, Optional filtro As String = "") As DataTable
        Return ListaPrecio_DAO.traerListaPreciosDetalleItem(idlista, idprecio, filtro)
    End Function

    Public Shared Function traerListaPreciosDetalleItemOC(numero_orden As Integer) As DataTable
        Return ListaPrecio_DAO.traerListaPreciosDetalleItemOC(numero_orden)
    End Function

    Public Shared Function traerListaPreciosDetalleItemMaestros(idlista As Integer, idprecio As Integer) As DataTable
        Return ListaPrecio_DAO.traerListaPreciosDetalleItemMaestros(idlista, idprecio)
    End Function

    Public Shared Function traerListaPreciosDetalle(ByVal idlista As Integer) As DataTable
        Return ListaPrecio_DAO.traerListaPreciosDetalle(idlista)
    End Function

    Public Shared Function traerPreciosPorProducto(ByVal codigo_producto As String) As DataTable
        Return ListaPrecio_DAO.traerPreciosPorProducto(codigo_producto)
    End Function

    ''' <summary>
    ''' Takes the same eight parameters in the same order as Listar_Todos_Detalles_Productos, so a
    ''' caller can switch between the two queries without reshaping its arguments.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Genericos(ByVal Codigo_Lista As Integer, ByVal Codigo_Categoria As String,
                                                           ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String,
                                                           ByVal Filtro As String,
                                                           ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Flag_SC As Boolean) As DataTable
        Return Lista_Precio_DAO.Listar_Todos_Detalles_Genericos(Codigo_Lista, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, Flag_SC)
    End Function

    ''' <summary>
    ''' The linea discount query needs the category and the line array, whereas the temporada
    ''' version takes only the season array; both carry Flag_SC.
    ''' </summary>
    Public Shared Function Listar_Todos_Descuentos_Linea(ByVal Codigo_Lista As Integer, ByVal Codigo_Categoria As String,
                                                         ByVal Codigo_Linea() As String, ByVal Flag_SC As Boolean) As DataTable
        Return Lista_Precio_DAO.Listar_Todos_Descuentos_Linea(Codigo_Lista, Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Listar_Todos_Descuentos_Temporada(ByVal Codigo_Lista As Integer, ByVal Codigo_Temporada() As String,
                                                         ByVal Flag_SC As Boolean) As DataTable
        Return Lista_Precio_DAO.Listar_Todos_Descuentos_Temporada(Codigo_Lista, Codigo_Temporada, Flag_SC)
    End Function

    ''' <summary>
    ''' The header entity and two tables go to the DAO in one call; the three-argument Actualiza
    ''' takes the same trio.
    ''' </summary>
    Public Shared Function nuevo(ByVal BE As ListaPrecio_BE, ByVal TB As DataTable, ByVal TBDet As DataTable) As Boolean
        Return ListaPrecio_DAO.nuevo(BE, TB, TBDet)
    End Function
    Public Shared Function Obtener_Cabecera(idlista As Integer) As ListaPrecio_BE
        Return ListaPrecio_DAO.Obtener_Cabecera(idlista)
    End Function
    ''' <summary>
    ''' The MN and ME functions take identical arguments, differ only in the DAO function called,
    ''' and each returns a Decimal.
    ''' </summary>
    Public Shared Function Obtener_Precio_MN(ByVal Codigo_Lista As Integer, ByVal Codigo_Producto As String, ByVal tipo_precio As String) As Decimal
        Return Lista_Precio_DAO.Obtener_Precio_MN(Codigo_Lista, Codigo_Producto, tipo_precio)
    End Function
    Public Shared Function Obtener_Precio_ME(ByVal Codigo_Lista As Integer, ByVal Codigo_Producto As String, ByVal tipo_precio As String) As Decimal
        Return Lista_Precio_DAO.Obtener_Precio_ME(Codigo_Lista, Codigo_Producto, tipo_precio)
    End Function
    Public Shared Function Obener_Dscto(ByVal Codigo_Lista As Integer, ByVal Codigo_Producto As String) As Decimal
        Return Lista_Precio_DAO.Obener_Dscto(Codigo_Lista, Codigo_Producto)
    End Function

    ''' <summary>
    ''' Returns a Hashtable rather than a DataTable, so callers read the values by key.
    ''' </summary>
    Public Shared Function traerPrecioPorProducto(idlista As Integer, idprecio As Integer, codigo_producto As String) As Hashtable
        Return ListaPrecio_DAO.traerPrecioPorProducto(idlista, idprecio, codigo_producto)
    End Function

    ''' <summary>
    ''' The two Actualiza overloads differ in argument count (five versus three), so the compiler
    ''' picks by count even if the entity is Nothing. This form sends a Lista_Precio_BE and four
    ''' tables to Lista_Precio_DAO. The other sends a ListaPrecio_BE and two tables to
    ''' ListaPrecio_DAO.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Lista_Precio_BE, ByVal TablaPro As DataTable, ByVal TablaGen As DataTable, ByVal TablaLinea As DataTable, ByVal TablaTemp As DataTable) As Boolean
        Return Lista_Precio_DAO.Actualiza(BE, TablaPro, TablaGen, TablaLinea, TablaTemp)
    End Function

    Public Shared Function Actualiza(ByVal BE As ListaPrecio_BE, ByVal TB As DataTable, ByVal TBDet As DataTable) As Boolean
        Return ListaPrecio_DAO.Actualiza(BE, TB, TBDet)
    End Function

    ''' <summary>
    ''' Declared As Object, so the DAO result reaches the caller untyped and must be cast there.
    ''' </summary>
    Public Shared Function Lista_CB() As Object
        Return ListaPrecio_DAO.Lista_CB()
    End Function
End Class
