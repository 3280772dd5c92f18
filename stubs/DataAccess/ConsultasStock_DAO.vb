' Stand-in for the data tier: ConsultasStock_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ConsultasStock_DAO

    Public Shared Function Ajuste_Inventario(Codigo_Inventario As String, Codigo_Almacen As String, Flag_Diferecias As Boolean, Fecha As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Inventario, Codigo_Almacen, Flag_Diferecias, Fecha)
    End Function

    Public Shared Function AnalisisPartidas(Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Analisis_Movimientos_Logistica(Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Analisis_Movimientos_PtoVta(Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Bincard(Codigo_Almacen As String, Codigo_Categoria As String, Codigo_Linea As String, Codigo_Temporada As String, Codigo_Marca As String, Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Fecha_Incio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function bindCard(idalmacen As String, idcategoria As Integer, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, desde As Date, hasta As Date, Flag_Stock_Cero_Consultas As String, codigo_producto As String, costo As Boolean, verStockPorAlmacen As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, idcategoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, desde, hasta, Flag_Stock_Cero_Consultas, codigo_producto, costo, verStockPorAlmacen)
    End Function

    Public Shared Function bindCardLight(idalmacen As String, idcategoria As Integer, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, desde As Date, hasta As Date, Flag_Stock_Cero_Consultas As String, codigo_producto As String, costo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, idcategoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, desde, hasta, Flag_Stock_Cero_Consultas, codigo_producto, costo)
    End Function

    Public Shared Function costoPorProducto(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function CruceSaldosdetalleDinet(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function CruceSaldosDinet(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function detalleMovimiento(Fecha_Incio As Date, Fecha_Fin As Date, Filtro As String, tipoBusqueda As Integer, valor As String, totalCantidades As Boolean, codigo_moneda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Filtro, tipoBusqueda, valor, totalCantidades, codigo_moneda)
    End Function

    Public Shared Function InsertarInventarioResultados(idInventario As String, TablaInventario As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), idInventario, TablaInventario)
    End Function

    Public Shared Function Kardex_Producto(Fecha_Incio As Date, Fecha_Fin As Date, Codigo_Almacen As String, Codigo_Producto As String, Codigo_Moneda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Codigo_Almacen, Codigo_Producto, Codigo_Moneda)
    End Function

    Public Shared Function Kardex_Producto2(Fecha_Incio As Date, Fecha_Fin As Date, Codigo_Almacen As String, Codigo_Producto As String, Codigo_Moneda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Codigo_Almacen, Codigo_Producto, Codigo_Moneda)
    End Function

    Public Shared Function Kardex_Producto_Recalculo(Codigo_Producto As String, Codigo_Almacen As String, Fecha_Incio As Date, Fecha_Fin As Date) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Producto, Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Kardex_Producto_Recalculo_Inicio(Anio As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Anio)
    End Function

    Public Shared Function listaCabecerasPorCodigo(IdAlmacen As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function ListarSaldosAlmacenTalratro(idAlmacen As String, fecha_stock_Aterior As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idAlmacen, fecha_stock_Aterior)
    End Function

    Public Shared Function Listar_Generico_Hijos(Codigo_Generico As String, Codigo_Producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Generico, Codigo_Producto)
    End Function

    Public Shared Function Listar_Lista_Precio_Genericos(Codigo_Lista As Integer, Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Listar_Lista_Precio_Productos(Codigo_Lista As Integer, Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Filtro, Tipo_Busqueda)
    End Function

    Public Shared Function Listar_Saldos_Almacen(Codigo_Almacen As String, Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Flag_Dias_Estancias As Boolean, Flag_Stock_Cero_Consultas As String, costos As Boolean, flag_corporativo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, Flag_Dias_Estancias, Flag_Stock_Cero_Consultas, costos, flag_corporativo)
    End Function

    Public Shared Function Listar_Stock_Sucursal(TB_Prod As DataTable, Sucursal As String(), Flag_Stock_Cero_Consultas As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), TB_Prod, Sucursal, Flag_Stock_Cero_Consultas)
    End Function

    Public Shared Function Orden_Produccion(Codigo_Categoria As String, Codigo_Linea As String, Codigo_Temporada As String, Codigo_Marca As String, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro)
    End Function

    Public Shared Function Orden_Produccion_Detalle(Codigo_Producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function PartesAlmacen(Codigo_Almacen As String, Tipo_Mov_I_S As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Tipo_Mov_I_S, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function RecalculaDetalleKardex(idalmacen As Integer, codigo_producto As String, anio As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idalmacen, codigo_producto, anio)
    End Function

    Public Shared Function RPL(idempresa As Integer, sucursales As String, empresas As String, almacen_relleno As String, idalmacen_relleno As Integer, marcasx As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, sucursales, empresas, almacen_relleno, idalmacen_relleno, marcasx)
    End Function

    Public Shared Function RPL_MAYORISTAS(idempresa As Integer, sucursales As String, empresas As String, almacen_relleno As String, idalmacen_relleno As Integer, pidempresa As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, sucursales, empresas, almacen_relleno, idalmacen_relleno, pidempresa)
    End Function

    Public Shared Function stockAlafechaSP(idempresa As Integer, idalmacen As Integer, fecha As String, codigo As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, idalmacen, fecha, codigo)
    End Function

    Public Shared Function stockConListaPrecios(idalmacen As Integer, idlista As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, idlista)
    End Function

    Public Shared Function StockFecha(idalmacen As String, idcategoria As Integer, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Fecha As Date, Flag_Stock_Cero_Consultas As String, codigo_producto As String, costo As Boolean, verStockPorAlmacen As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, idcategoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, Fecha, Flag_Stock_Cero_Consultas, codigo_producto, costo, verStockPorAlmacen)
    End Function

    Public Shared Function StockFecha_Light(idalmacen As String, Fecha As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, Fecha)
    End Function
End Class
