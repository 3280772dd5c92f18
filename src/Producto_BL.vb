' Business-layer facade for products; every shared method forwards its arguments, in the same
' order, to the same-named Producto_DAO method and returns that value without further logic. The
' methods cover searches, creation of parent and child products, fetching by code, stock limits
' per warehouse, bulk loads and characteristics. Optional parameters get their defaults at this
' layer, so omitting them sends those defaults to the DAO. Several members have no declared return
' type and therefore return Object.
Imports TelviZo.DataAccess.Producto_DAO
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Definiciones
Public Class Producto_BL

    ''' <summary>
    ''' Calls the DAO through its fully qualified name, so the result does not depend on which
    ''' imported namespace resolves Producto_DAO.
    ''' </summary>
    Public Shared Function ObtenerCategoria(ByVal Codigo_Producto As String) As Integer
        Return TelviZo.DataAccess.Producto_DAO.ObtenerCategoria(Codigo_Producto)
    End Function
#Region " Buscar "

    Public Shared Function Listar_Todos_Json(ByVal Filtro_Busqueda As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Todos_Json(Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Padre_VTEX(ByVal Filtro_Busqueda As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Padre_VTEX(Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Precios_VTEX(ByVal Filtro_Busqueda As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Precios_VTEX(Filtro_Busqueda)
    End Function

    ''' <summary>
    ''' Overload that also takes a warehouse id as a string; the overload below omits it and calls
    ''' the DAO's matching single-argument version.
    ''' </summary>
    Public Shared Function Listar_Todos_Json_con_Img(ByVal Filtro_Busqueda As String, ByVal IDALMACEN As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Todos_Json_con_Img(Filtro_Busqueda, IDALMACEN)
    End Function

    Public Shared Function Listar_Todos_Json_con_Img(ByVal Filtro_Busqueda As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Todos_Json_con_Img(Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Todos_Json_Img(ByVal Filtro_Busqueda As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Todos_Json_Img(Filtro_Busqueda)
    End Function

    Public Shared Function Listar_Todos_Json_WL(ByVal Filtro_Busqueda As String) As DataTable
        Return TelviZo.DataAccess.Producto_DAO.Listar_Todos_Json_WL(Filtro_Busqueda)
    End Function

    ''' <summary>
    ''' Optional arguments reach the DAO with their defaults: characteristics and global stock are
    ''' False, and Codigo_Marca is Nothing when the caller omits them, so the DAO receives a null
    ''' array rather than an empty one.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As BusinessEntities.Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, ByVal Filtro As String, mostrar_acuerdo As Boolean, iditems As String, Optional caracteristicas As Boolean = False, Optional stock_global As Boolean = False, Optional Codigo_Marca() As String = Nothing) As DataTable
        Return Producto_DAO.Listar_Todos(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, mostrar_acuerdo, iditems, caracteristicas, stock_global, Codigo_Marca)
    End Function

    ''' <summary>
    ''' When omitted, idalmacen is 0 and itemsConStock is "N"; both values are sent to the DAO
    ''' exactly as they are.
    ''' </summary>
    Public Shared Function Listar_Todos2(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As BusinessEntities.Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, ByVal Filtro As String, ByVal idpersona As Integer, Optional ByVal idalmacen As Integer = 0, Optional ByVal itemsConStock As String = "N") As DataTable
        Return Producto_DAO.Listar_Todos2(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona, idalmacen, itemsConStock)
    End Function

    ''' <summary>
    ''' Takes the same arguments as Listar_Todos2 minus the warehouse and stock options.
    ''' </summary>
    Public Shared Function Listar_Todos3(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As BusinessEntities.Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, ByVal Filtro As String, ByVal idpersona As Integer) As DataTable
        Return Producto_DAO.Listar_Todos3(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona)
    End Function

    Public Shared Function buscarPrecioAcuerdo(ByVal codigo_producto As String) As DataTable
        Return Producto_DAO.buscarPrecioAcuerdo(codigo_producto)
    End Function

    ''' <summary>
    ''' The category, line and sub-line codes are Integers here, while Listar_Todos takes them as
    ''' strings. idgrupo defaults to 0 when omitted.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Producto As String, ByVal Codigo_Categoria As Integer, ByVal Codigo_Linea As Integer, ByVal Codigo_SubLinea As Integer, Optional ByVal idgrupo As Integer = 0) As Integer
        Return Producto_DAO.Contar_Registro(Codigo_Producto, Codigo_Categoria, _
        Codigo_Linea, Codigo_SubLinea, idgrupo)
    End Function
    ''' <summary>
    ''' Looks up by barcode and returns a String rather than an entity, passing on whatever the DAO
    ''' yields.
    ''' </summary>
    Public Shared Function buscarBarra(ByVal codigo_barra As String) As String
        Return Producto_DAO.buscarBarra(codigo_barra)
    End Function
#End Region

    ''' <summary>
    ''' Several creation variants follow: generic, finished product, finished-product child, fabric,
    ''' fabric child, avio and avio child. Each takes a Producto_BE and returns the DAO's Boolean.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Producto_BE) As Boolean
        Return Producto_DAO.Nuevo(BE)
    End Function

    Public Shared Function nuevoProductoTerminado(ByVal be As Producto_BE) As Boolean
        Return Producto_DAO.nuevoProductoTerminado(be)
    End Function

    Public Shared Function nuevoHijoProductoTerminado(ByVal be As Producto_BE) As Boolean
        Return Producto_DAO.nuevoHijoProductoTerminado(be)
    End Function

    Public Shared Function nuevoHijoTelas(ByVal be As Producto_BE) As Boolean
        Return Producto_DAO.nuevoHijoTelas(be)
    End Function

    Public Shared Function nuevaTela(ByVal be As Producto_BE) As Boolean
        Return Producto_DAO.nuevaTela(be)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Producto As String) As Producto_BE
        Return Producto_DAO.Obtener(Codigo_Producto)
    End Function

    ''' <summary>
    ''' Both this method and ObtenerSecuencia return an Integer straight from the DAO.
    ''' ObtenerSecuencia also names the field to sequence on.
    ''' </summary>
    Public Shared Function Obtener_Codigo_Top(ByVal Filtro As String) As Integer
        Return Producto_DAO.Obtener_Codigo_Top(Filtro)
    End Function

    Public Shared Function ObtenerSecuencia(ByVal campo As String, ByVal Filtro As String) As Integer
        Return Producto_DAO.ObtenerSecuencia(campo, Filtro)
    End Function

    Public Shared Function nuevoAvio(ByVal be As Producto_BE) As Boolean
        Return Producto_DAO.nuevoAvio(be)
    End Function

    Public Shared Function nuevoHijoAvios(ByVal be As Producto_BE) As Boolean
        Return Producto_DAO.nuevoHijoAvios(be)
    End Function
    ''' <summary>
    ''' Returns the nested CompraBE type rather than a full Producto_BE.
    ''' </summary>
    Public Shared Function Obtener_Compra(ByVal Codigo_Producto As String) As Producto_BE.CompraBE
        Return Producto_DAO.Obtener_Compra(Codigo_Producto)
    End Function

    Public Shared Function Actualiza(ByVal BE As Producto_BE) As Boolean
        Return Producto_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' anular takes an auditing id with the code, while eliminar below takes only the code and
    ''' returns a String instead of a Boolean.
    ''' </summary>
    Public Shared Function anular(ByVal codigo_producto As String, ByVal idauditoria As Integer) As Boolean
        Return Producto_DAO.anular(codigo_producto, idauditoria)
    End Function

    Public Shared Function eliminar(ByVal codigo_producto As String) As String
        Return Producto_DAO.eliminar(codigo_producto)
    End Function
    ''' <summary>
    ''' No return type is declared, so the result is Object and callers must convert the DAO's
    ''' value.
    ''' </summary>
    Public Shared Function obtenerCuentaVentaPorCategoriaYLinea(ByVal codigo_categoria As String, ByVal codigo_linea As String)
        Return Producto_DAO.obtenerCuentaVentaPorCategoriaYLinea(codigo_categoria, codigo_linea)
    End Function

    Public Shared Function obtenerUltimoCorrelativo() As Integer
        Return Producto_DAO.obtenerUltimoCorrelativo()
    End Function
    Public Shared Function buscarCodigoEnvase(ByVal codigo_producto As String, ByVal envase As String) As Producto_BE
        Return Producto_DAO.buscarCodigoEnvase(codigo_producto, envase)
    End Function
    ''' <summary>
    ''' Product lines and brands are passed as arrays; they are forwarded unchanged, so a Nothing
    ''' array reaches the DAO as Nothing.
    ''' </summary>
    Public Shared Function TraerTopes(ByVal idalmacen As Integer, ByVal Codigo_Categoria As String, ByVal Codigo_Linea() As String, ByVal Codigo_Marca() As String, ByVal Filtro As String) As DataTable
        Return Producto_DAO.TraerTopes(idalmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Filtro)
    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns Object. The minimum and maximum are forwarded
    ''' without checking that the minimum is at or below the maximum.
    ''' </summary>
    Public Shared Function nuevoTope(ByVal idalmacen As Integer, ByVal minimo As Decimal, ByVal maximo As Decimal, ByVal codigo_producto As String)
        Return Producto_DAO.nuevoTope(idalmacen, minimo, maximo, codigo_producto)
    End Function

    ''' <summary>
    ''' Returns a Hashtable for one warehouse and product pair. Its keys are whatever the DAO puts
    ''' in it.
    ''' </summary>
    Public Shared Function buscarTope(ByVal idalmacen As Integer, ByVal codigo_producto As String) As Hashtable
        Return Producto_DAO.buscarTope(idalmacen, codigo_producto)
    End Function

    Public Shared Function eliminaTope(ByVal idalmacen As Integer, ByVal codigo_producto As String) As Boolean
        Return Producto_DAO.eliminaTope(idalmacen, codigo_producto)
    End Function

    ''' <summary>
    ''' Like nuevoTope, this returns Object and does not compare the minimum against the maximum.
    ''' </summary>
    Public Shared Function actualizaTope(ByVal idalmacen As Integer, ByVal minimo As Decimal, ByVal maximo As Decimal, ByVal codigo_producto As String)
        Return Producto_DAO.actualizaTope(idalmacen, minimo, maximo, codigo_producto)
    End Function
    Public Shared Function ListarProd_CodBarras(ByVal Codigo_Barras As String) As DataTable
        Return Producto_DAO.ListarProd_CodBarras(Codigo_Barras)
    End Function

    Public Shared Function traerCaracteristiasPorProducto(ByVal codigo_producto As String) As DataTable
        Return Producto_DAO.traerCaracteristiasPorProducto(codigo_producto)
    End Function

    Public Shared Function traerParametrosTxDPorProducto(ByVal codigo_producto As String) As DataTable
        Return Producto_DAO.traerParametrosTxDPorProducto(codigo_producto)
    End Function

    Public Shared Function listaTelasConFichaTecnica(filtro As String, filtro2 As String) As DataTable
        Return Producto_DAO.listaTelasConFichaTecnica(filtro, filtro2)
    End Function

    Public Shared Function listasCodigosHijos(codigo_padre As String) As DataTable
        Return Producto_DAO.listasCodigosHijos(codigo_padre)
    End Function

    Public Shared Function traerFichaTecnicaTelas(Codigo_Producto As String) As Producto_BE.FichaTecnicaBE
        Return Producto_DAO.traerFichaTecnicaTelas(Codigo_Producto)
    End Function

    Public Shared Function traerIngresosPorCompra(codigo_padre As String) As DataTable
        Return Producto_DAO.traerIngresosPorCompra(codigo_padre)
    End Function

    Public Shared Function TraerProductosPorFamilia(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As DataTable
        Return Producto_DAO.TraerProductosPorFamilia(idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    ''' <summary>
    ''' No declared return type; the DAO's value comes back as Object.
    ''' </summary>
    Public Shared Function Lista_CB_Tipo_Producto()
        Return Producto_DAO.Lista_CB_Tipo_Producto()
    End Function

    Public Shared Function TraerTipoProducto(ByVal filtro As String) As DataTable
        Return Producto_DAO.TraerTipoProducto(filtro)
    End Function

    Public Shared Function TraerTipoProductoCuenta(ByVal tipo_producto As Integer, ByVal filtro As String) As DataTable
        Return Producto_DAO.TraerTipoProductoCuenta(tipo_producto, filtro)
    End Function

    ''' <summary>
    ''' idlista and idprecio are required, while idalmacen defaults to 0 when omitted.
    ''' </summary>
    Public Shared Function TraerProductosConPrecios(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As BusinessEntities.Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, ByVal Filtro As String, ByVal idlista As Integer, ByVal idprecio As Integer, Optional ByVal idalmacen As Integer = 0) As DataTable
        Return Producto_DAO.TraerProductosConPrecios(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idlista, idprecio, idalmacen)
    End Function

    Public Shared Function TraerImagenesPorProducto(codigo_producto As String) As DataTable
        Return Producto_DAO.TraerImagenesPorProducto(codigo_producto)
    End Function

    Public Shared Function traerReceta(ByVal codigo_producto As String) As DataTable
        Return Producto_DAO.traerReceta(codigo_producto)
    End Function
    Public Shared Function validarCodigoExiste(ByVal codigo_producto As String) As Boolean
        Return Producto_DAO.validarCodigoExiste(codigo_producto)
    End Function

    ''' <summary>
    ''' Three single-product fetch variants exist: this one, ObtenerLight2do and the full Obtener.
    ''' The TB variants below take a codigos string and return a table.
    ''' </summary>
    Public Shared Function ObtenerLight(ByVal Codigo_Producto As String) As Producto_BE
        Return Producto_DAO.ObtenerLight(Codigo_Producto)
    End Function

    Public Shared Function ObtenerLight2do(ByVal Codigo_Producto As String) As Producto_BE
        Return Producto_DAO.ObtenerLight2do(Codigo_Producto)
    End Function

    Public Shared Function ObtenerLightTB(ByVal codigos As String) As DataTable
        Return Producto_DAO.ObtenerLightTB(codigos)
    End Function
    Public Shared Function ObtenerLightTBHijos(ByVal codigos As String) As DataTable
        Return Producto_DAO.ObtenerLightTBHijos(codigos)
    End Function
    Public Shared Function ObtenerLightTBHijos2(ByVal codigos As String) As DataTable
        Return Producto_DAO.ObtenerLightTBHijos2(codigos)
    End Function
    ''' <summary>
    ''' CantidadCaracteres is forwarded with the filter, and the sequence comes back as a String
    ''' rather than an Integer.
    ''' </summary>
    Public Shared Function BuscarSecuenciaProductoPadre(ByVal filtro As String, ByVal CantidadCaracteres As Integer) As String
        Return Producto_DAO.BuscarSecuenciaProductoPadre(filtro, CantidadCaracteres)
    End Function
    ''' <summary>
    ''' TB is taken ByRef. Because DataTable is a reference type, any row changes the DAO makes are
    ''' visible to the caller.
    ''' </summary>
    Public Shared Function CargaProductoSELLENIX(ByRef TB As DataTable, ByVal tipo As String) As Boolean
        Return Producto_DAO.CargaProductoSELLENIX(TB, tipo)
    End Function
    ''' <summary>
    ''' Same ByRef table handling as CargaProductoSELLENIX, with an integer load type instead of a
    ''' string.
    ''' </summary>
    Public Shared Function CargaProductoMasivo(ByRef TB As DataTable, ByVal TipoCarga As Integer) As Boolean
        Return Producto_DAO.CargaProductoMasivo(TB, TipoCarga)
    End Function


    Public Shared Function Listar_Codigos_Masivos() As DataTable
        Return Producto_DAO.Listar_Codigos_Masivos()
    End Function
    ''' <summary>
    ''' Takes only the load-type flag and no table, unlike CargaProductoMasivo.
    ''' </summary>
    Public Shared Function Inserta_Codigos_Masivo(ByVal Flag_Tipo_Carga As Integer) As Boolean
        Return Producto_DAO.Inserta_Codigos_Masivo(Flag_Tipo_Carga)
    End Function
    ''' <summary>
    ''' Product entity, attribute table and characteristic table are sent to the DAO in a single
    ''' call.
    ''' </summary>
    Public Shared Function ActualizaAtributos(ByVal BE As Producto_BE, ByVal TBAtributos As DataTable, ByVal TBCaracteristicas As DataTable) As Boolean
        Return Producto_DAO.ActualizaAtributos(BE, TBAtributos, TBCaracteristicas)
    End Function

    Public Shared Function PRODUCTOS_CARGA_VTEX(ByVal codigo_producto As String) As Boolean
        Return Producto_DAO.PRODUCTOS_CARGA_VTEX(codigo_producto)
    End Function
End Class
