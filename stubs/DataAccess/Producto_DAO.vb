' Stand-in for the data tier: Producto_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Producto_DAO

    Public Shared Function Actualiza(BE As Producto_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaAtributos(BE As Producto_BE, TBAtributos As DataTable, TBCaracteristicas As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBAtributos, TBCaracteristicas)
    End Function

    Public Shared Function actualizaTope(idalmacen As Integer, minimo As Decimal, maximo As Decimal, codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, minimo, maximo, codigo_producto)
    End Function

    Public Shared Function anular(codigo_producto As String, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigo_producto, idauditoria)
    End Function

    Public Shared Function buscarBarra(codigo_barra As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_barra)
    End Function

    Public Shared Function buscarCodigoEnvase(codigo_producto As String, envase As String) As Producto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, envase)
    End Function

    Public Shared Function buscarPrecioAcuerdo(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function BuscarSecuenciaProductoPadre(filtro As String, CantidadCaracteres As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro, CantidadCaracteres)
    End Function

    Public Shared Function buscarTope(idalmacen As Integer, codigo_producto As String) As Hashtable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, codigo_producto)
    End Function

    Public Shared Function CargaProductoMasivo(TB As DataTable, TipoCarga As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), TB, TipoCarga)
    End Function

    Public Shared Function CargaProductoSELLENIX(TB As DataTable, tipo As String) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), TB, tipo)
    End Function

    Public Shared Function Contar_Registro(Codigo_Producto As String, Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto, Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

    Public Shared Function Contar_Registro(Codigo_Producto As String, Codigo_Categoria As Integer, Codigo_Linea As Integer, Codigo_SubLinea As Integer, idgrupo As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto, Codigo_Categoria, Codigo_Linea, Codigo_SubLinea, idgrupo)
    End Function

    Public Shared Function DetalleProductos(tb As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), tb)
    End Function

    Public Shared Function eliminar(codigo_producto As String) As String
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function eliminaTope(idalmacen As Integer, codigo_producto As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idalmacen, codigo_producto)
    End Function

    Public Shared Function Inserta_Codigos_Masivo(Flag_Tipo_Carga As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Flag_Tipo_Carga)
    End Function

    Public Shared Function ListarProd_CodBarras(Codigo_Barras As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Barras)
    End Function

    Public Shared Function Listar_Codigos_Masivos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Padre_VTEX(Filtro_Busqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Precios_VTEX(Filtro_Busqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Todos(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, Filtro As String, mostrar_acuerdo As Boolean, iditems As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, mostrar_acuerdo, iditems)
    End Function

    Public Shared Function Listar_Todos(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, Filtro As String, mostrar_acuerdo As Boolean, iditems As String, caracteristicas As Boolean, stock_global As Boolean, Codigo_Marca As String()) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, mostrar_acuerdo, iditems, caracteristicas, stock_global, Codigo_Marca)
    End Function

    Public Shared Function Listar_Todos2(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, Filtro As String, idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona)
    End Function

    Public Shared Function Listar_Todos2(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, Filtro As String, idpersona As Integer, idalmacen As Integer, itemsConStock As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona, idalmacen, itemsConStock)
    End Function

    Public Shared Function Listar_Todos3(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, Filtro As String, idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona)
    End Function

    Public Shared Function Listar_Todos_Json(Filtro_Busqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Todos_Json_con_Img(Filtro_Busqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Todos_Json_con_Img(Filtro_Busqueda As String, IDALMACEN As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, IDALMACEN)
    End Function

    Public Shared Function Listar_Todos_Json_Img(Filtro_Busqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Todos_Json_WL(Filtro_Busqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda)
    End Function

    Public Shared Function listasCodigosHijos(codigo_padre As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_padre)
    End Function

    Public Shared Function listaTelasConFichaTecnica(filtro As String, filtro2 As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro, filtro2)
    End Function

    Public Shared Function Lista_CB_Tipo_Producto() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function nuevaTela(be As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function Nuevo(BE As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoAvio(be As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoHijoAvios(be As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoHijoProductoTerminado(be As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoHijoTelas(be As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoProductoTerminado(be As Producto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoTope(idalmacen As Integer, minimo As Decimal, maximo As Decimal, codigo_producto As String) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), idalmacen, minimo, maximo, codigo_producto)
    End Function

    Public Shared Function Obtener(Codigo_Producto As String) As Producto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function ObtenerCategoria(Codigo_Producto As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function obtenerCuentaVentaPorCategoriaYLinea(codigo_categoria As String, codigo_linea As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_categoria, codigo_linea)
    End Function

    Public Shared Function ObtenerLight(Codigo_Producto As String) As Producto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function ObtenerLight2do(Codigo_Producto As String) As Producto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function ObtenerLightTB(codigos As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigos)
    End Function

    Public Shared Function ObtenerLightTBHijos(codigos As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigos)
    End Function

    Public Shared Function ObtenerLightTBHijos2(codigos As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigos)
    End Function

    Public Shared Function ObtenerSecuencia(campo As String, Filtro As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), campo, Filtro)
    End Function

    Public Shared Function obtenerUltimoCorrelativo() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener_Codigo_Top(Filtro As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Obtener_Compra(Codigo_Producto As String) As Producto_BE.CompraBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function PRODUCTOS_CARGA_VTEX(codigo_producto As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function traerCaracteristiasPorProducto(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function TraerDetalleProductos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerFichaTecnicaTelas(Codigo_Producto As String) As Producto_BE.FichaTecnicaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function TraerImagenesPorProducto(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function traerIngresosPorCompra(codigo_padre As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_padre)
    End Function

    Public Shared Function traerParametrosTxDPorProducto(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function TraerProductosConPrecios(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Codigo_Categoria As String, Codigo_Linea As String, Filtro As String, idlista As Integer, idprecio As Integer, idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idlista, idprecio, idalmacen)
    End Function

    Public Shared Function TraerProductosPorFamilia(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    Public Shared Function traerReceta(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function TraerTipoProducto(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerTipoProductoCuenta(tipo_producto As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), tipo_producto, filtro)
    End Function

    Public Shared Function TraerTopes(idalmacen As Integer, Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Marca As String(), Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Filtro)
    End Function

    Public Shared Function validarCodigoExiste(codigo_producto As String) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function
End Class
