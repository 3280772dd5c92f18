' Gathers stock, price list, kardex, movement analysis and inventory reports behind static
' methods, each delegating to the shared member of ConsultasStock_DAO with the same or a near
' name. Depending on the method, line, season and brand filters arrive either as String arrays or
' as single strings, and the search mode is given by Definiciones.eTipoBusqueda. Recalculation
' methods return the DAO's Boolean and reports return DataTables. No state is kept here, so any
' ordering between calls is left to the DAO and the database.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class ConsultasStock_BL
    Public Shared Function Listar_Generico_Hijos(ByVal Codigo_Generico As String, ByVal Codigo_Producto As String) As DataTable
        Return ConsultasStock_DAO.Listar_Generico_Hijos(Codigo_Generico, Codigo_Producto)
    End Function
    ''' <summary>
    ''' Sucursal is an array of branch codes and TB_Prod a table of products; both go to the DAO
    ''' untouched, together with the zero-stock flag string.
    ''' </summary>
    Public Shared Function Listar_Stock_Sucursal(ByVal TB_Prod As DataTable, ByVal Sucursal() As String, ByVal Flag_Stock_Cero_Consultas As String) As DataTable
        Return ConsultasStock_DAO.Listar_Stock_Sucursal(TB_Prod, Sucursal, Flag_Stock_Cero_Consultas)
    End Function

    ''' <summary>
    ''' Tipo_Busqueda picks the search mode applied to Filtro; the product and generic variants
    ''' differ only in the DAO member they call.
    ''' </summary>
    Public Shared Function Listar_Lista_Precio_Productos(ByVal Codigo_Lista As Integer, ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return ConsultasStock_DAO.Listar_Lista_Precio_Productos(Codigo_Lista, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Listar_Lista_Precio_Genericos(ByVal Codigo_Lista As Integer, ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return ConsultasStock_DAO.Listar_Lista_Precio_Genericos(Codigo_Lista, Filtro, Tipo_Busqueda)
    End Function

    ''' <summary>
    ''' Linea, temporada and marca come as arrays so several values can be selected; the three
    ''' Boolean flags and the zero-stock string are forwarded unchanged.
    ''' </summary>
    Public Shared Function Listar_Saldos_Almacen(ByVal Codigo_Almacen As String, ByVal Codigo_Categoria As String, _
           ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String, _
           ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Flag_Dias_Estancias As Boolean, ByVal Flag_Stock_Cero_Consultas As String, ByVal costos As Boolean, ByVal flag_corporativo As Boolean) As DataTable
        Return ConsultasStock_DAO.Listar_Saldos_Almacen(Codigo_Almacen, Codigo_Categoria, _
               Codigo_Linea, Codigo_Temporada, Codigo_Marca, _
               Filtro, Tipo_Busqueda, Flag_Dias_Estancias, Flag_Stock_Cero_Consultas, costos, flag_corporativo)
    End Function

    ''' <summary>
    ''' Declares no return type, so callers receive Object and must cast the DAO's result
    ''' themselves.
    ''' </summary>
    Public Shared Function stockConListaPrecios(ByVal idalmacen As Integer, ByVal idlista As Integer)
        Return ConsultasStock_DAO.stockConListaPrecios(idalmacen, idlista)
    End Function

    ''' <summary>
    ''' Takes a single Fecha, while bindCard below takes a desde/hasta range with the same other
    ''' filters.
    ''' </summary>
    Shared Function StockFecha(ByVal idalmacen As String, ByVal idcategoria As Integer, ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String, _
 ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Fecha As Date, ByVal Flag_Stock_Cero_Consultas As String, ByVal codigo_producto As String, ByVal costo As Boolean, ByVal verStockPorAlmacen As Boolean) As DataTable
        Return ConsultasStock_DAO.StockFecha(idalmacen, idcategoria, _
        Codigo_Linea, Codigo_Temporada, Codigo_Marca, _
        Filtro, Tipo_Busqueda, Fecha, Flag_Stock_Cero_Consultas, codigo_producto, costo, verStockPorAlmacen)

    End Function

    Shared Function bindCard(ByVal idalmacen As String, ByVal idcategoria As Integer, ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String, _
 ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal desde As Date, ByVal hasta As Date, ByVal Flag_Stock_Cero_Consultas As String, ByVal codigo_producto As String, ByVal costo As Boolean, ByVal verStockPorAlmacen As Boolean) As DataTable
        Return ConsultasStock_DAO.bindCard(idalmacen, idcategoria, _
        Codigo_Linea, Codigo_Temporada, Codigo_Marca, _
        Filtro, Tipo_Busqueda, desde, hasta, Flag_Stock_Cero_Consultas, codigo_producto, costo, verStockPorAlmacen)

    End Function
    ''' <summary>
    ''' Same inputs as bindCard except verStockPorAlmacen, which this variant has no way to pass.
    ''' </summary>
    Shared Function bindCardLight(ByVal idalmacen As String, ByVal idcategoria As Integer, ByVal Codigo_Linea() As String, ByVal Codigo_Temporada() As String, ByVal Codigo_Marca() As String, _
    ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal desde As Date, ByVal hasta As Date, ByVal Flag_Stock_Cero_Consultas As String, ByVal codigo_producto As String, ByVal costo As Boolean) As DataTable
        Return ConsultasStock_DAO.bindCardLight(idalmacen, idcategoria, _
        Codigo_Linea, Codigo_Temporada, Codigo_Marca, _
        Filtro, Tipo_Busqueda, desde, hasta, Flag_Stock_Cero_Consultas, codigo_producto, costo)

    End Function

    ''' <summary>
    ''' Both analysis methods share the date range and filter signature and differ only in the DAO
    ''' member called.
    ''' </summary>
    Public Shared Function Analisis_Movimientos_PtoVta(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return ConsultasStock_DAO.Analisis_Movimientos_PtoVta(Fecha_Incio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Analisis_Movimientos_Logistica(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return ConsultasStock_DAO.Analisis_Movimientos_Logistica(Fecha_Incio, Fecha_Fin, Filtro)
    End Function

    ''' <summary>
    ''' tipoBusqueda is a plain Integer here, not the eTipoBusqueda enum; totalCantidades and
    ''' codigo_moneda go straight through.
    ''' </summary>
    Shared Function detalleMovimiento(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String, ByVal tipoBusqueda As Integer, ByVal valor As String, ByVal totalCantidades As Boolean, ByVal codigo_moneda As String) As DataTable
        Return ConsultasStock_DAO.detalleMovimiento(Fecha_Incio, Fecha_Fin, Filtro, tipoBusqueda, valor, totalCantidades, codigo_moneda)
    End Function

    ''' <summary>
    ''' Unlike Listar_Saldos_Almacen, line, season and brand are single strings here, so only one of
    ''' each can be given.
    ''' </summary>
    Shared Function Orden_Produccion(ByVal Codigo_Categoria As String, _
ByVal Codigo_Linea As String, ByVal Codigo_Temporada As String, ByVal Codigo_Marca As String, ByVal Filtro As String) As DataTable
        Return ConsultasStock_DAO.Orden_Produccion(Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro)
    End Function
    Shared Function Orden_Produccion_Detalle(ByVal Codigo_Producto As String) As DataTable
        Return ConsultasStock_DAO.Orden_Produccion_Detalle(Codigo_Producto)
    End Function

    ''' <summary>
    ''' Takes scalar filters and a date range, unlike the array-based bindCard methods above.
    ''' </summary>
    Public Shared Function Bincard(ByVal Codigo_Almacen As String, ByVal Codigo_Categoria As String, _
     ByVal Codigo_Linea As String, ByVal Codigo_Temporada As String, ByVal Codigo_Marca As String, _
     ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return ConsultasStock_DAO.Bincard(Codigo_Almacen, Codigo_Categoria, _
      Codigo_Linea, Codigo_Temporada, Codigo_Marca, _
      Fecha_Incio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Kardex_Producto(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Codigo_Almacen As String, ByVal Codigo_Producto As String, ByVal Codigo_Moneda As String) As DataTable
        Return ConsultasStock_DAO.Kardex_Producto(Fecha_Incio, Fecha_Fin, Codigo_Almacen, Codigo_Producto, Codigo_Moneda)
    End Function
    ''' <summary>
    ''' Same signature as Kardex_Producto but calls a different DAO member, Kardex_Producto2.
    ''' </summary>
    Public Shared Function Kardex_Producto2(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Codigo_Almacen As String, ByVal Codigo_Producto As String, ByVal Codigo_Moneda As String) As DataTable
        Return ConsultasStock_DAO.Kardex_Producto2(Fecha_Incio, Fecha_Fin, Codigo_Almacen, Codigo_Producto, Codigo_Moneda)
    End Function
    ''' <summary>
    ''' Only a year is given, so which products and warehouses are recalculated is left entirely to
    ''' the DAO.
    ''' </summary>
    Public Shared Function Kardex_Producto_Recalculo_Inicio(ByVal Anio As Integer) As Boolean
        Return ConsultasStock_DAO.Kardex_Producto_Recalculo_Inicio(Anio)
    End Function
    ''' <summary>
    ''' Product, warehouse and date range bound this recalculation, unlike the year-only one above;
    ''' the DAO's Boolean is returned.
    ''' </summary>
    Public Shared Function Kardex_Producto_Recalculo(ByVal Codigo_Producto As String, ByVal Codigo_Almacen As String, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As Boolean
        Return ConsultasStock_DAO.Kardex_Producto_Recalculo(Codigo_Producto, Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function PartesAlmacen(ByVal Codigo_Almacen As String, ByVal Tipo_Mov_I_S As String, _
     ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return ConsultasStock_DAO.PartesAlmacen(Codigo_Almacen, Tipo_Mov_I_S, Fecha_Incio, Fecha_Fin)
    End Function
    ''' <summary>
    ''' Flag_Diferecias is a Boolean handed to the DAO together with the inventory code, warehouse
    ''' and date.
    ''' </summary>
    Public Shared Function Ajuste_Inventario(ByVal Codigo_Inventario As String, ByVal Codigo_Almacen As String, _
        ByVal Flag_Diferecias As Boolean, ByVal Fecha As Date) As DataTable
        Return ConsultasStock_DAO.Ajuste_Inventario(Codigo_Inventario, Codigo_Almacen, Flag_Diferecias, Fecha)
    End Function
    ''' <summary>
    ''' fecha_stock_Aterior is a DateTime passed along with the warehouse id as a String.
    ''' </summary>
    Public Shared Function ListarSaldosAlmacenTalratro(ByVal idAlmacen As String, ByVal fecha_stock_Aterior As DateTime) As DataTable
        Return ConsultasStock_DAO.ListarSaldosAlmacenTalratro(idAlmacen, fecha_stock_Aterior)
    End Function
    Public Shared Function AnalisisPartidas(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return ConsultasStock_DAO.AnalisisPartidas(Fecha_Incio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function listaCabecerasPorCodigo(ByVal IdAlmacen As Integer, ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return ConsultasStock_DAO.listaCabecerasPorCodigo(IdAlmacen, Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function costoPorProducto(ByVal codigo_producto As String) As DataTable
        Return ConsultasStock_DAO.costoPorProducto(codigo_producto)
    End Function
    ''' <summary>
    ''' Here the warehouse id is an Integer and the period a year, whereas Kardex_Producto_Recalculo
    ''' takes a String warehouse and dates.
    ''' </summary>
    Public Shared Function RecalculaDetalleKardex(ByVal idalmacen As Integer, ByVal codigo_producto As String, ByVal anio As Integer) As Boolean
        Return ConsultasStock_DAO.RecalculaDetalleKardex(idalmacen, codigo_producto, anio)
    End Function
    ''' <summary>
    ''' sucursales and empresas are single strings, not arrays; almacen_relleno comes both as a
    ''' String and as an Integer id, all forwarded in order.
    ''' </summary>
    Public Shared Function RPL(ByVal idempresa As Integer, ByVal sucursales As String, ByVal empresas As String, ByVal almacen_relleno As String, ByVal idalmacen_relleno As Integer, ByVal marcasx As String) As DataTable
        Return ConsultasStock_DAO.RPL(idempresa, sucursales, empresas, almacen_relleno, idalmacen_relleno, marcasx)
    End Function
    ''' <summary>
    ''' Calls the DAO member RPL_MAYORISTAS and passes pidempresa where RPL passes marcasx.
    ''' </summary>
    Public Shared Function RPL_MAYORISTA(ByVal idempresa As Integer, ByVal sucursales As String, ByVal empresas As String, ByVal almacen_relleno As String, ByVal idalmacen_relleno As Integer, ByVal pidempresa As Integer) As DataTable
        Return ConsultasStock_DAO.RPL_MAYORISTAS(idempresa, sucursales, empresas, almacen_relleno, idalmacen_relleno, pidempresa)
    End Function
    ''' <summary>
    ''' Takes a date range; the following method takes a single Integer id instead.
    ''' </summary>
    Public Shared Function CruceSaldosDinet(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return ConsultasStock_DAO.CruceSaldosDinet(desde, hasta)
    End Function
    Public Shared Function CruceSaldosdetalleDinet(ByVal id As Integer) As DataTable
        Return ConsultasStock_DAO.CruceSaldosdetalleDinet(id)
    End Function
    ''' <summary>
    ''' fecha is a String, so its format is whatever the DAO accepts; nothing is parsed or checked
    ''' here.
    ''' </summary>
    Public Shared Function stockAlafechaSP(idempresa As Integer, idalmacen As Integer, fecha As String, codigo As String) As DataTable
        Return ConsultasStock_DAO.stockAlafechaSP(idempresa, idalmacen, fecha, codigo)
    End Function
    ''' <summary>
    ''' Assigns the function name instead of using Return; the effect is the same, returning the
    ''' DAO's Boolean.
    ''' </summary>
    Public Shared Function InsertarInventarioResultados(ByVal idInventario As String, ByVal TablaInventario As DataTable) As Boolean
        InsertarInventarioResultados = ConsultasStock_DAO.InsertarInventarioResultados(idInventario, TablaInventario)
    End Function
    ''' <summary>
    ''' Takes only a warehouse id and a DateTime, without the filter set of StockFecha.
    ''' </summary>
    Public Shared Function StockFecha_Light(ByVal idalmacen As String, ByVal Fecha As DateTime) As DataTable
        Return ConsultasStock_DAO.StockFecha_Light(idalmacen, Fecha)
    End Function


End Class
