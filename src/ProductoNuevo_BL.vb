' Exposes product catalogue operations as shared functions, each forwarding its arguments
' unchanged to the Producto_DAO member of the same name and returning that result as is. No state
' is kept here and no call order is enforced, so validation, defaults and errors all come from the
' data-access layer. The listing variants differ only in the extra arguments they pass down: an
' agreement flag plus item ids, or a person id.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ProductoNuevo_BL
    ''' <summary>
    ''' mostrar_acuerdo and iditems are passed straight through, so any filtering they cause happens
    ''' inside Producto_DAO.Listar_Todos.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, ByVal Filtro As String, ByVal mostrar_acuerdo As Boolean, ByVal iditems As String) As DataTable
        Return Producto_DAO.Listar_Todos(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, mostrar_acuerdo, iditems)
    End Function
    ''' <summary>
    ''' Listar_Todos2 and Listar_Todos3 take identical parameters, including idpersona, and differ
    ''' only in which Producto_DAO method receives them.
    ''' </summary>
    Public Shared Function Listar_Todos2(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, Filtro As String, ByVal idpersona As Integer) As DataTable
        Return Producto_DAO.Listar_Todos2(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona)
    End Function
    Public Shared Function Listar_Todos3(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, Filtro As String, ByVal idpersona As Integer) As DataTable
        Return Producto_DAO.Listar_Todos3(Filtro_Busqueda, Tipo_Busqueda, Codigo_Categoria, Codigo_Linea, Filtro, idpersona)
    End Function

    Public Shared Function buscarPrecioAcuerdo(codigo_producto As String) As DataTable
        Return Producto_DAO.buscarPrecioAcuerdo(codigo_producto)
    End Function
    ''' <summary>
    ''' The integer count comes directly from Producto_DAO.Contar_Registro for the product,
    ''' category, line and subline combination, with no adjustment here.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Producto As String, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String, ByVal Codigo_SubLinea As String) As Integer
        Return Producto_DAO.Contar_Registro(Codigo_Producto,
         Codigo_Categoria,
         Codigo_Linea,
         Codigo_SubLinea)
    End Function
    ''' <summary>
    ''' The success flag is whatever Producto_DAO.Nuevo reports, and the entity is handed over
    ''' without any field being checked here.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Producto_BE) As Boolean
        Return Producto_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal Codigo_Producto As String) As Producto_BE
        Return Producto_DAO.Obtener(
        Codigo_Producto)
    End Function
    ''' <summary>
    ''' Filtro goes untouched to Producto_DAO.Obtener_Codigo_Top, which produces the integer result.
    ''' </summary>
    Public Shared Function Obtener_Codigo_Top(ByVal Filtro As String) As Integer
        Return Producto_DAO.Obtener_Codigo_Top(Filtro)
    End Function
    Public Shared Function Obtener_Compra(ByVal Codigo_Producto As String) As Producto_BE.CompraBE
        Return Producto_DAO.Obtener_Compra(Codigo_Producto)
    End Function
    Public Shared Function Actualiza(ByVal BE As Producto_BE) As Boolean
        Return Producto_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' No return type is declared, so the result is typed Object, and callers receive whatever
    ''' Producto_DAO.obtenerCuentaVentaPorCategoriaYLinea returns.
    ''' </summary>
    Public Shared Function obtenerCuentaVentaPorCategoriaYLinea(codigo_categoria As String, codigo_linea As String)
        Return Producto_DAO.obtenerCuentaVentaPorCategoriaYLinea(codigo_categoria, codigo_linea)
    End Function

    Public Shared Function obtenerUltimoCorrelativo() As Integer
        Return Producto_DAO.obtenerUltimoCorrelativo()
    End Function

    ''' <summary>
    ''' Looks up by both the product code and envase, and returns the Producto_BE exactly as the DAO
    ''' builds it.
    ''' </summary>
    Public Shared Function buscarCodigoEnvase(codigo_producto As String, envase As String) As Producto_BE
        Return Producto_DAO.buscarCodigoEnvase(codigo_producto, envase)
    End Function

    ''' <summary>
    ''' CantidadCaracteres travels with filtro to the DAO, which builds the returned string.
    ''' </summary>
    Public Shared Function BuscarSecuenciaProductoPadre(filtro As String, CantidadCaracteres As Integer) As String
        Return Producto_DAO.BuscarSecuenciaProductoPadre(filtro, CantidadCaracteres)
    End Function

    Public Shared Function Listar_Codigos_Masivos() As DataTable
        Return Producto_DAO.Listar_Codigos_Masivos()
    End Function

    ''' <summary>
    ''' The whole DataTable is handed to Producto_DAO.DetalleProductos, and no rows are inspected
    ''' here.
    ''' </summary>
    Public Shared Function DetalleProductos(ByVal tb As DataTable) As Boolean
        Return Producto_DAO.DetalleProductos(tb)
    End Function
    ''' <summary>
    ''' Reads the detail rows back through Producto_DAO.TraerDetalleProductos, which takes no
    ''' parameters.
    ''' </summary>
    Public Shared Function TraerDetalleProductos() As DataTable
        Return Producto_DAO.TraerDetalleProductos()
    End Function
End Class
