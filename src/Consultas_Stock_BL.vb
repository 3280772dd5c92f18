' Answers stock queries by forwarding each call's arguments, in the same order, to the data-access
' function of the same name and returning its DataTable or Boolean unchanged. Nothing is
' validated, cached or transformed here, so empty filters, Nothing arrays or reversed date ranges
' reach the data layer as given, and its exceptions propagate to the caller. No method takes a
' connection string.
Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio de las consultas vinculadas con el stock
''' </summary>
Public Class Consultas_Stock_BL
    Public Shared Function Listar_Generico_Hijos(Codigo_Generico As String, Codigo_Producto As String) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Listar_Generico_Hijos(Codigo_Generico, Codigo_Producto)
    End Function

    ''' <summary>
    ''' TB_Prod and the Sucursal array are reference types, so the data layer receives the caller's
    ''' own objects rather than copies. Flag_Stock_Cero_Consultas is a String, not a Boolean, so its
    ''' accepted values are set by the data layer.
    ''' </summary>
    Public Shared Function Listar_Stock_Sucursal(TB_Prod As DataTable, Sucursal As String(), Flag_Stock_Cero_Consultas As String) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Listar_Stock_Sucursal(TB_Prod, Sucursal, Flag_Stock_Cero_Consultas)
    End Function

    ''' <summary>
    ''' The Tipo_Busqueda enum value is passed untouched alongside Filtro; how it changes the Filtro
    ''' search is decided in the data layer, and the generics variant below uses the identical
    ''' signature.
    ''' </summary>
    Public Shared Function Listar_Lista_Precio_Productos(Codigo_Lista As Integer, Filtro As String, _
                                                         Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Listar_Lista_Precio_Productos(Codigo_Lista, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Listar_Lista_Precio_Genericos(Codigo_Lista As Integer, Filtro As String, _
                                                         Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Listar_Lista_Precio_Genericos(Codigo_Lista, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Listar_Saldos_Almacen(Codigo_Almacen As String, Codigo_Categoria As String, _
                                          Codigo_Linea As String(), Codigo_Temporada As String(), _
                                          Codigo_Marca As String(), Filtro As String, _
                                          Tipo_Busqueda As Definiciones.eTipoBusqueda, _
                                          Flag_Dias_Estancias As Boolean, _
                                          Flag_Stock_Cero_Consultas As String) As DataTable
        ' Nine positional arguments in the exact DAO order; Codigo_Categoria is a single String
        ' while Codigo_Linea, Codigo_Temporada and Codigo_Marca are arrays, so several codes of
        ' each can be passed at once.
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Listar_Saldos_Almacen(Codigo_Almacen, Codigo_Categoria, _
                                                                     Codigo_Linea, Codigo_Temporada, _
                                                                     Codigo_Marca, Filtro, Tipo_Busqueda, _
                                                                     Flag_Dias_Estancias, Flag_Stock_Cero_Consultas)
    End Function
    Public Shared Function Listar_Stock_Fecha(Codigo_Almacen As String, Codigo_Categoria As String, _
                                          Codigo_Linea As String(), Codigo_Temporada As String(), _
                                          Codigo_Marca As String(), Filtro As String, _
                                          Tipo_Busqueda As Definiciones.eTipoBusqueda, Fecha As Date, Flag_Stock_Cero_Consultas As String) As DataTable
        ' Same filters as Listar_Saldos_Almacen minus Flag_Dias_Estancias, with Fecha inserted
        ' before the stock-zero flag; the caller's Date is passed with its time part intact.
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Listar_Stock_Fecha(Codigo_Almacen, Codigo_Categoria, _
                                                                     Codigo_Linea, Codigo_Temporada, _
                                                                     Codigo_Marca, Filtro, Tipo_Busqueda, Fecha, Flag_Stock_Cero_Consultas)
    End Function

    ''' <summary>
    ''' Fecha_Incio and Fecha_Fin are not checked for order; the logistics variant below shares this
    ''' exact signature.
    ''' </summary>
    Public Shared Function Analisis_Movimientos_PtoVta(Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Analisis_Movimientos_PtoVta(Fecha_Incio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Analisis_Movimientos_Logistica(Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Analisis_Movimientos_Logistica(Fecha_Incio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Orden_Produccion(Codigo_Categoria As String, Codigo_Linea As String, Codigo_Temporada As String, Codigo_Marca As String, Filtro As String) As DataTable
        ' Here Codigo_Linea, Codigo_Temporada and Codigo_Marca are single Strings, unlike the
        ' arrays taken by the balance queries, so filter arrays from those calls cannot be passed
        ' directly.
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Orden_Produccion(Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro)
    End Function
    Public Shared Function Orden_Produccion_Detalle(Codigo_Producto As String) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Orden_Produccion_Detalle(Codigo_Producto)
    End Function
    Public Shared Function Bincard(Codigo_Almacen As String, Codigo_Categoria As String, Codigo_Linea As String, Codigo_Temporada As String, Codigo_Marca As String, Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        ' Eight positional arguments: five String codes, then the date range, then Filtro; since
        ' the five codes share a type, mixing their order is not caught at compile time.
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Bincard(Codigo_Almacen, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Fecha_Incio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Kardex_Producto(Fecha_Incio As Date, Fecha_Fin As Date, Codigo_Almacen As String, Codigo_Producto As String, Codigo_Moneda As String) As DataTable
        ' Dates come first here, then warehouse, product and currency codes, an order different
        ' from the recalculation call below.
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Kardex_Producto(Fecha_Incio, Fecha_Fin, Codigo_Almacen, Codigo_Producto, Codigo_Moneda)
    End Function
    Public Shared Function Kardex_Producto_Recalculo_Inicio(Anio As Integer) As Boolean
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Kardex_Producto_Recalculo_Inicio(Anio)
    End Function
    Public Shared Function Kardex_Producto_Recalculo(Codigo_Producto As String, Codigo_Almacen As String, Fecha_Incio As Date, Fecha_Fin As Date) As Boolean
        ' Codigo_Producto precedes Codigo_Almacen, the reverse of Kardex_Producto; both are
        ' Strings, so swapping them compiles silently. The Boolean result is returned without
        ' inspection.
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Kardex_Producto_Recalculo(Codigo_Producto, Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function PartesAlmacen(Codigo_Almacen As String, Tipo_Mov_I_S As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.PartesAlmacen(Codigo_Almacen, Tipo_Mov_I_S, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Ajuste_Inventario(Codigo_Inventario As String, Codigo_Almacen As String, Flag_Diferecias As Boolean, Fecha As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Stock_DAO.Ajuste_Inventario(Codigo_Inventario, Codigo_Almacen, Flag_Diferecias, Fecha)
    End Function

End Class
