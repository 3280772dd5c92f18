Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio de la tabla Lista_Precio
''' </summary>
Public Class Lista_Precio_BL
    ''' <summary>
    ''' Metodo que devuelve un DataTable de todas las listas de precio
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return TelviZo.DataAccess.Lista_Precio_DAO.Listar_Todos_Cabecera()
    End Function

    ''' <summary>
    ''' Line, season and brand filters are arrays while category is a single code; all of them go to
    ''' the data layer untouched, together with Filtro, Tipo_Busqueda and Flag_SC.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Productos(Codigo_Lista As Integer, Codigo_Categoria As String, _
                                                        Codigo_Linea As String(), Codigo_Temporada As String(), _
                                                        Codigo_Marca As String(), Filtro As String, _
                                                        Tipo_Busqueda As Definiciones.eTipoBusqueda, Flag_SC As Boolean) As DataTable
        Return TelviZo.DataAccess.Lista_Precio_DAO.Listar_Todos_Detalles_Productos(Codigo_Lista, Codigo_Categoria, _
                                                                                 Codigo_Linea, Codigo_Temporada,
                                                                                 Codigo_Marca, Filtro, _
                                                                                 Tipo_Busqueda, Flag_SC)
    End Function

    ''' <summary>
    ''' Takes the same filter set as the product listing but calls the generic-item query of the
    ''' data layer.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Genericos(Codigo_Lista As Integer, Codigo_Categoria As String, _
                                                           Codigo_Linea As String(), Codigo_Temporada As String(), _
                                                           Codigo_Marca As String(), Filtro As String, _
                                                           Tipo_Busqueda As Definiciones.eTipoBusqueda, Flag_SC As Boolean) As DataTable
        Return TelviZo.DataAccess.Lista_Precio_DAO.Listar_Todos_Detalles_Genericos(Codigo_Lista, Codigo_Categoria, _
                                                                                 Codigo_Linea, Codigo_Temporada,
                                                                                 Codigo_Marca, Filtro, _
                                                                                 Tipo_Busqueda, Flag_SC)
    End Function

    ''' <summary>
    ''' Line discounts take only the category and line filters, with no season or brand.
    ''' </summary>
    Public Shared Function Listar_Todos_Descuentos_Linea(Codigo_Lista As Integer, Codigo_Categoria As String, _
                                                        Codigo_Linea As String(), Flag_SC As Boolean) As DataTable
        Return TelviZo.DataAccess.Lista_Precio_DAO.Listar_Todos_Descuentos_Linea(Codigo_Lista, Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function
    ''' <summary>
    ''' Season discounts take only the season codes, with no category filter.
    ''' </summary>
    Public Shared Function Listar_Todos_Descuentos_Temporada(Codigo_Lista As Integer, Codigo_Temporada As String(), Flag_SC As Boolean) As DataTable
        Return TelviZo.DataAccess.Lista_Precio_DAO.Listar_Todos_Descuentos_Temporada(Codigo_Lista, Codigo_Temporada, Flag_SC)
    End Function

    ''' <summary>
    ''' Metodo que Crea una nueva lista de precio
    ''' </summary>
    Public Shared Function Nuevo(BE As Lista_Precio_BE, TablaPro As DataTable, TablaGen As DataTable, TablaLinea As DataTable, TablaTemp As DataTable) As Boolean
        ' The header and four detail tables go to the data layer in one call; the tables are
        ' positional and all typed DataTable, so swapping two of them still compiles.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Nuevo(BE, TablaPro, TablaGen, TablaLinea, TablaTemp)
    End Function

    ''' <summary>
    ''' Metodo que devuelve una lista de precios cabecera
    ''' </summary>
    Public Shared Function Obtener_Cabecera(Codigo_Lista As Integer) As Lista_Precio_BE
        Return TelviZo.DataAccess.Lista_Precio_DAO.Obtener_Cabecera(Codigo_Lista)
    End Function

    ''' <summary>
    ''' Metodo que devuelve el precio en moneda nacional
    ''' </summary>
    Public Shared Function Obtener_Precio_MN(Codigo_Lista As Integer, Codigo_Producto As String, tipo_precio As String) As Decimal
        ' The MN and ME variants take the same parameters; tipo_precio is forwarded as given.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Obtener_Precio_MN(Codigo_Lista, Codigo_Producto, tipo_precio)
    End Function
    ''' <summary>
    ''' Metodo que devuelve el precio en moneda extrangera
    ''' </summary>
    Public Shared Function Obtener_Precio_ME(Codigo_Lista As Integer, Codigo_Producto As String, tipo_precio As String) As Decimal
        Return TelviZo.DataAccess.Lista_Precio_DAO.Obtener_Precio_ME(Codigo_Lista, Codigo_Producto, tipo_precio)
    End Function
    ''' <summary>
    ''' Metodo que devuelve el descuento de un producto de una lista
    ''' </summary>
    Public Shared Function Obener_Dscto(Codigo_Lista As Integer, Codigo_Producto As String) As Decimal
        ' This name has to stay matched with the data-layer method it calls; renaming only one
        ' side breaks the call.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Obener_Dscto(Codigo_Lista, Codigo_Producto)
    End Function

    ''' <summary>
    ''' Metodo que Actualiza la cabecera y detalles de Lista_Precio_BE BE
    ''' </summary>
    Public Shared Function Actualiza(BE As Lista_Precio_BE, TablaPro As DataTable, TablaGen As DataTable, TablaLinea As DataTable, TablaTemp As DataTable) As Boolean
        ' The four Actualiza overloads differ only by parameters; this one sends the header entity
        ' together with all four detail tables.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Actualiza(BE, TablaPro, TablaGen, TablaLinea, TablaTemp)
    End Function
    ''' <summary>
    ''' Metodo que Actualiza la cabecera de Lista_Precio_BE BE
    ''' </summary>
    Public Shared Function Actualiza(Codigo_Lista As Integer, Codigo_Lista_SC As Integer) As Boolean
        ' This overload sends only the two list codes; Codigo_Lista_SC is forwarded unchanged.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Actualiza(Codigo_Lista, Codigo_Lista_SC)
    End Function
    ''' <summary>
    ''' Metodo que Actualiza los detalles para una Fecha de Lista_Precio_BE BE
    ''' </summary>
    Public Shared Function Actualiza(Codigo_Lista As Integer, TablaPro As DataTable, TablaGen As DataTable, TablaLinea As DataTable, TablaTemp As DataTable) As Boolean
        ' This overload is keyed by the list code alone and sends the detail tables without a
        ' header entity.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Actualiza(Codigo_Lista, TablaPro, TablaGen, TablaLinea, TablaTemp)
    End Function
    ''' <summary>
    ''' Metodo que Actualiza Solamente la Cabecera de la Lista De Precio
    ''' </summary>
    Public Shared Function Actualiza(BE As Lista_Precio_BE) As Boolean
        ' Both this and the full overload take a Lista_Precio_BE first, so the presence of the
        ' table arguments decides which one binds.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve un Combo de listas de precio
    ''' </summary>
    Public Shared Function Lista_CB(Flag_SC As Boolean, Flag_Todos As Boolean)
        ' No return type is declared, so callers receive Object and must cast the result
        ' themselves.
        Return TelviZo.DataAccess.Lista_Precio_DAO.Lista_CB(Flag_SC, Flag_Todos)
    End Function

End Class
