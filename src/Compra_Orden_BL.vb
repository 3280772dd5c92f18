' Serves as the business layer for purchase orders: header and detail listings, store and unit
' distributions, creation and update with an optional DataTable and attachment, approval
' submission and decisions, state changes, OT association, and product, supplier, price and stock
' lookups. Every method is Shared and forwards to the same-named Compra_Orden_DAO member,
' returning its result with no checks or state. Any required order between calls, such as sending
' for approval before approving, is therefore enforced only in the data layer, if at all. The
' single addition is cambiaEstadoOC, which supplies a fixed trailing argument the caller cannot
' change.
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Compra_Orden_BL

    'Listar
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime, ByVal Filtro As String) As DataTable
        ' The date range and Filtro are forwarded as given; the DAO decides whether the bounds are
        ' inclusive and how Filtro is matched.
        Return Compra_Orden_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    ''' <summary>
    ''' Same as Listar_Todos_Cabecera plus dtCompras, a caller-built DataTable passed by reference,
    ''' so any change the DAO makes to it is visible to the caller afterwards.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera_Impo(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime, ByVal Filtro As String, ByVal dtCompras As DataTable) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Cabecera_Impo(Fecha_Inicio, Fecha_Fin, Filtro, dtCompras)
    End Function

    ''' <summary>
    ''' Narrows the header listing to one warehouse through IdAlmacen, on top of the date range and
    ''' filter.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera_Tienda(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime, ByVal Filtro As String, ByVal IdAlmacen As Integer) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Cabecera_Tienda(Fecha_Inicio, Fecha_Fin, Filtro, IdAlmacen)
    End Function


    ''' <summary>
    ''' Three detail listings differ in key and filter: this one takes only IdOrden,
    ''' Listar_Todos_Detalles2 adds a filter string, and Listar_Todos_Detalles3 keys on NroOrden
    ''' instead of IdOrden.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdOrden As Integer) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Detalles(IdOrden)
    End Function

    Public Shared Function Listar_Todos_Detalles2(ByVal IdOrden As Integer, ByVal filtro As String) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Detalles2(IdOrden, filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles3(ByVal NroOrden As Integer, ByVal filtro As String) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Detalles3(NroOrden, filtro)
    End Function


    ''' <summary>
    ''' Distribution rows are fetched for one product within one order; the centrocosto variant
    ''' below takes only the order.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Distribuciones(ByVal IdOrden As Integer, ByVal Codigo_Producto As String) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Detalles_Distribuciones(IdOrden, Codigo_Producto)
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones_centrocosto(ByVal idorden As Integer) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Detalles_Distribuciones_centrocosto(idorden)
    End Function

    ''' <summary>
    ''' Store distribution has its own save, read and delete trio; EliminarDistribucionTienda takes
    ''' only the order id, with no product key, unlike Eliminar_Compras_Orden_Detalle_Dist_Unidades.
    ''' </summary>
    Public Shared Function Nuevo_Dist_Tienda(ByVal BE As Compra_Orden_Dist_Tienda_BE) As Boolean
        Return Compra_Orden_DAO.Nuevo_Dist_Tienda(BE)
    End Function

    Public Shared Function Obtener_Dist_Tienda(ByVal IdOrden As Integer) As DataTable
        Return Compra_Orden_DAO.Obtener_Dist_Tienda(IdOrden)
    End Function

    Public Shared Function EliminarDistribucionTienda(ByVal idOrden As Integer) As Boolean
        Return Compra_Orden_DAO.EliminarDistribucionTienda(idOrden)
    End Function


    'Nuevo
    Public Shared Function Nuevo(ByVal BE As Compra_Orden_BE, Optional ByVal TBCC As DataTable = Nothing, Optional ByVal BEAdjuntar As Adjuntar_BE = Nothing) As Integer
        ' TBCC and BEAdjuntar default to Nothing, so callers that omit them send Nothing on to the
        ' DAO; the Integer returned is the DAO's, unchanged.
        Return Compra_Orden_DAO.Nuevo(BE, TBCC, BEAdjuntar)
    End Function

    'Obtener
    Public Shared Function Obtener_Cabecera(ByVal IdOrden As Integer) As Compra_Orden_BE
        Return Compra_Orden_DAO.Obtener_Cabecera(IdOrden)
    End Function

    'Actualizar
    Public Shared Function Actualiza(ByVal BE As Compra_Orden_BE, Optional ByVal TBCC As DataTable = Nothing, Optional ByVal BEAdjuntar As Adjuntar_BE = Nothing) As Boolean
        ' Mirrors Nuevo's optional arguments and defaults but returns a Boolean instead of an
        ' Integer.
        Return Compra_Orden_DAO.Actualiza(BE, TBCC, BEAdjuntar)
    End Function

    ''' <summary>
    ''' idAuditoria travels alongside the order id in most write calls of this class, as here.
    ''' </summary>
    Public Shared Function actualizaGlosa(ByVal idOrden As Integer, ByVal idAuditoria As Integer, ByVal glosa As String) As Boolean
        Return Compra_Orden_DAO.actualizaGlosa(idOrden, idAuditoria, glosa)
    End Function

    'Aprobacion
    Public Shared Function Aprueba(ByVal IdOrden As Integer, ByVal IdAuditoria As Integer, ByVal Obs_Aprobado As String) As Boolean
        ' Aprueba takes an observation text, unlike aprobarOC and aprobarOCPPTO further down,
        ' which take only the order and audit ids; each reaches a different DAO routine.
        Return Compra_Orden_DAO.Aprueba(IdOrden, IdAuditoria, Obs_Aprobado)
    End Function

    'Anular
    Public Shared Function Anula(ByVal IdOrden As Integer, ByVal IdAuditoria As Integer, ByVal Documento As String) As Boolean
        ' Anula needs a Documento string, while anularOC below does not; they are separate DAO
        ' routines.
        Return Compra_Orden_DAO.Anula(IdOrden, IdAuditoria, Documento)
    End Function

    'APROBACION
    Public Shared Function envioAprobacion(ByVal idOrden As Integer, ByVal codigo_usuario As String, idauditoria As Integer) As Boolean
        ' Three ways to submit an order: envioAprobacion with a user and audit id,
        ' envioAprobacionPPTO with the user only, and envioAprobacionMultiple with a document
        ' code, approval id and a table of users.
        Return Compra_Orden_DAO.envioAprobacion(idOrden, codigo_usuario, idauditoria)
    End Function

    Public Shared Function envioAprobacionPPTO(ByVal idOrden As Integer, ByVal codigo_usuario As String) As Boolean
        Return Compra_Orden_DAO.envioAprobacionPPTO(idOrden, codigo_usuario)
    End Function

    Public Shared Function envioAprobacionMultiple(ByVal codigo_documento As String, ByVal idOrden As Integer, ByVal idaprobacion As Integer, ByVal idauditoria As Integer, usuarios As DataTable) As Boolean
        ' The usuarios DataTable is passed by reference to the DAO untouched; the columns it needs
        ' are defined by the DAO.
        Return Compra_Orden_DAO.envioAprobacionMultiple(codigo_documento, idOrden, idaprobacion, idauditoria, usuarios)
    End Function


    ''' <summary>
    ''' Pending-approval queries per user: this one and the PPTO variant take only the user code,
    ''' while aprobacionesMultiplesPorUsuario adds a document code and flag_corporativo.
    ''' </summary>
    Public Shared Function aprobacionesPedientesPorUsuario(ByVal codigo_usuario As String) As DataTable
        Return Compra_Orden_DAO.aprobacionesPedientesPorUsuario(codigo_usuario)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuarioPPTO(ByVal codigo_usuario As String) As DataTable
        Return Compra_Orden_DAO.aprobacionesPedientesPorUsuarioPPTO(codigo_usuario)
    End Function

    Public Shared Function aprobacionesMultiplesPorUsuario(ByVal codigo_usuario As String, ByVal codigo_documento As String, flag_corporativo As Boolean) As DataTable
        Return Compra_Orden_DAO.aprobacionesMultiplesPorUsuario(codigo_usuario, codigo_documento, flag_corporativo)
    End Function

    ''' <summary>
    ''' fechaInicio and fechaFin bound the listing; nothing here checks that the start precedes the
    ''' end.
    ''' </summary>
    Public Shared Function desaprobacionesMultiplesPorUsuario(ByVal codigo_usuario As String, ByVal codigo_documento As String, fechaInicio As DateTime, fechaFin As DateTime) As DataTable
        Return Compra_Orden_DAO.desaprobacionesMultiplesPorUsuario(codigo_usuario, codigo_documento, fechaInicio, fechaFin)
    End Function


    Public Shared Function aprobarOC(ByVal idOrden As Integer, ByVal idAuditoria As Integer) As Boolean
        Return Compra_Orden_DAO.aprobarOC(idOrden, idAuditoria)
    End Function

    Public Shared Function aprobarOCPPTO(ByVal idOrden As Integer, ByVal idAuditoria As Integer) As Boolean
        Return Compra_Orden_DAO.aprobarOCPPTO(idOrden, idAuditoria)
    End Function

    ''' <summary>
    ''' requerido is a String, the same type that consultarAprobadorRequerido in Aprobaciones_BL
    ''' returns; idbandeja, idorden and idauditoria are forwarded in this order.
    ''' </summary>
    Public Shared Function aprobacionPorUsuarioOC(idbandeja As Integer, idorden As Integer, idauditoria As Integer, requerido As String) As Boolean
        Return Compra_Orden_DAO.aprobacionPorUsuarioOC(idbandeja, idorden, idauditoria, requerido)
    End Function

    ''' <summary>
    ''' Unlike anularOC, desaprobarOC carries a comentario, forwarded with no length or empty check.
    ''' </summary>
    Public Shared Function desaprobarOC(ByVal idOden As Integer, ByVal idAuditoria As Integer, comentario As String) As Boolean
        Return Compra_Orden_DAO.desaprobarOC(idOden, idAuditoria, comentario)
    End Function

    Public Shared Function anularOC(ByVal idOden As Integer, ByVal idAuditoria As Integer) As Boolean
        Return Compra_Orden_DAO.anularOC(idOden, idAuditoria)
    End Function

    ''' <summary>
    ''' glosaCerrado takes no audit id, unlike actualizaGlosa above.
    ''' </summary>
    Public Shared Function glosaCerrado(ByVal idOrden As Integer, ByVal glosa As String) As Boolean
        Return Compra_Orden_DAO.glosaCerrado(idOrden, glosa)
    End Function

    ''' <summary>
    ''' Adds one argument the caller never sees: the literal 2 is passed as the DAO's last parameter
    ''' on every call through this method, so callers here cannot choose another value.
    ''' </summary>
    Public Shared Function cambiaEstadoOC(ByVal idOrden As Integer, ByVal idauditoria As Integer, ByVal codigo_estado As String, ByVal glosa As String, ByVal campos_adicionales As String) As Boolean
        Return Compra_Orden_DAO.cambiaEstadoOC(idOrden, idauditoria, codigo_estado, glosa, campos_adicionales, 2)
    End Function

    ''' <summary>
    ''' Returns a Hashtable rather than a DataTable; its keys are whatever the DAO puts in it, so
    ''' callers must read them by those same names.
    ''' </summary>
    Public Shared Function buscaAprobadorSuperior(ByVal idbandeja As Integer, ByVal nivel As Integer, ByVal flag_corportivo As Boolean) As Hashtable
        Return Compra_Orden_DAO.buscaAprobadorSuperior(idbandeja, nivel, flag_corportivo)
    End Function

    ''' <summary>
    ''' The approval route is keyed on the tray entry idbandeja, the same key used by
    ''' aprobacionPorUsuarioOC and buscaAprobadorSuperior.
    ''' </summary>
    Public Shared Function rutaAprobacion(ByVal idbandeja As Integer) As DataTable
        Return Compra_Orden_DAO.rutaAprobacion(idbandeja)
    End Function

    Public Shared Function listaCuentas() As DataTable
        Return Compra_Orden_DAO.listaCuentas()
    End Function

    Public Shared Function buscaAprobadorPPTO(ByVal idorden As Integer) As DataTable
        Return Compra_Orden_DAO.buscaAprobadorPPTO(idorden)
    End Function

    Public Shared Function resumenCompras(ByVal idpersona As Integer, ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return Compra_Orden_DAO.resumenCompras(idpersona, desde, hasta)
    End Function

    ''' <summary>
    ''' TipoBusqueda is a Definiciones.eTipoBusqueda value; it and the category, line and supplier
    ''' ids reach the DAO in this same order.
    ''' </summary>
    Public Shared Function busquedaProductoEnOC(ByVal filtroBusqueda As String, TipoBusqueda As Definiciones.eTipoBusqueda, ByVal idCategoria As Integer, ByVal idLinea As Integer, ByVal IdProveedor As Integer) As DataTable
        Return Compra_Orden_DAO.busquedaProductoEnOC(filtroBusqueda, TipoBusqueda, idCategoria, idLinea, IdProveedor)
    End Function

    Public Shared Function ListarDetalles(ByVal filtro As String) As DataTable
        Return Compra_Orden_DAO.ListarDetalles(filtro)
    End Function

    Public Shared Function listaCabeceraPorSC(idsolicitud As Integer, codigo_producto As String) As DataTable
        Return Compra_Orden_DAO.listaCabeceraPorSC(idsolicitud, codigo_producto)
    End Function

    ''' <summary>
    ''' liquidarItem works on a single product within an order with a glosa, while atenderDetalleOC
    ''' below takes only the order and audit id.
    ''' </summary>
    Public Shared Function liquidarItem(idorden As Integer, idauditoria As Integer, codigo_producto As String, glosa As String) As Boolean
        Return Compra_Orden_DAO.liquidarItem(idorden, idauditoria, codigo_producto, glosa)
    End Function

    Public Shared Function centroCostoPorProyecto() As DataTable
        Return Compra_Orden_DAO.centroCostoPorProyecto()
    End Function

    Public Shared Function procesamientoSCOC(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return Compra_Orden_DAO.procesamientoSCOC(desde, hasta)
    End Function

    Public Shared Function traerCriteriosExteriorPorID(ByVal IdOrden As Integer) As DataTable
        Return Compra_Orden_DAO.traerCriteriosExteriorPorID(IdOrden)
    End Function

    Public Shared Function traerAvances(ByVal IdOrden As Integer) As DataTable
        Return Compra_Orden_DAO.traerAvances(IdOrden)
    End Function

    Public Shared Function actualizaAvance(ByVal be As Compra_Orden_BE) As Boolean
        Return Compra_Orden_DAO.actualizaAvance(be)
    End Function

    Public Shared Function atenderDetalleOC(ByVal idorden As Integer, ByVal idauditoria As Integer) As Boolean
        Return Compra_Orden_DAO.atenderDetalleOC(idorden, idauditoria)
    End Function

    Public Shared Function ListarGrupo() As DataTable
        Return Compra_Orden_DAO.ListarGrupo()
    End Function

    Public Shared Function ListarTipoFactor() As DataTable
        Return Compra_Orden_DAO.ListarTipoFactor()
    End Function
    ''' <summary>
    ''' ListarCentroCosto filters by factor only; ListarCentroCostoPorGrupo below also needs
    ''' centroPadre.
    ''' </summary>
    Public Shared Function ListarCentroCosto(ByVal idFactor As Integer) As DataTable
        Return Compra_Orden_DAO.ListarCentroCosto(idFactor)
    End Function

    Public Shared Function ListarCentroCostoPorGrupo(ByVal idFactor As Integer, ByVal centroPadre As Integer) As DataTable
        Return Compra_Orden_DAO.ListarCentroCostoPorGrupo(idFactor, centroPadre)
    End Function

    Public Shared Function Obtener_Producto(ByVal idorden As Integer, ByVal codigoProducto As String) As DataTable
        Return Compra_Orden_DAO.Obtener_Producto(idorden, codigoProducto)
    End Function

    Public Shared Function ObtenerProveedor(ByVal IdPersona As Integer, ByVal codigo_moneda As String) As DataTable
        Return Compra_Orden_DAO.ObtenerProveedor(IdPersona, codigo_moneda)
    End Function
    Public Shared Function ObtenerProveedoresXCuentaBanco() As DataTable
        Return Compra_Orden_DAO.ObtenerProveedoresXCuentaBanco()
    End Function

    ''' <summary>
    ''' Returns a Decimal directly instead of a table, taken from the product code and filter text.
    ''' </summary>
    Public Shared Function ObtenerPrecio(ByVal codigoProd As String, ByVal filtro As String) As Decimal
        Return Compra_Orden_DAO.ObtenerPrecio(codigoProd, filtro)
    End Function

    ''' <summary>
    ''' asociar_ot and desasociar_ot take identical arguments in the same order, idot first and
    ''' idorden last.
    ''' </summary>
    Public Shared Function asociar_ot(ByVal idot As Integer, ByVal idauditoria As Integer, ByVal idorden As Integer) As Boolean
        Return Compra_Orden_DAO.asociar_ot(idot, idauditoria, idorden)
    End Function

    Public Shared Function desasociar_ot(ByVal idot As Integer, ByVal idauditoria As Integer, ByVal idorden As Integer) As Boolean
        Return Compra_Orden_DAO.desasociar_ot(idot, idauditoria, idorden)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Orden_Servicio(ByVal idpersona As Integer, ByVal idot As Integer) As DataTable
        Return Compra_Orden_DAO.Listar_Todos_Cabecera_Orden_Servicio(idpersona, idot)
    End Function

    Public Shared Function Listar_compras_orden_detalle_dist_unidades(ByVal idorden As Integer, ByVal codigo_producto As String) As DataTable
        Return Compra_Orden_DAO.Listar_compras_orden_detalle_dist_unidades(idorden, codigo_producto)
    End Function

    ''' <summary>
    ''' Returns the DAO's Integer for the product, warehouse and company given, unchanged.
    ''' </summary>
    Public Shared Function Get_Stock_Fecha(ByVal codigo_producto As String, ByVal idAlmacen As Integer, ByVal idEmpresa As Integer) As Integer
        Return Compra_Orden_DAO.Get_Stock_Fecha(codigo_producto, idAlmacen, idEmpresa)
    End Function

    ''' <summary>
    ''' Unit distributions are saved one BE at a time and deleted by order and product key together.
    ''' </summary>
    Public Shared Function Nuevo_Compras_Orden_Detalle_Dist_Unidades(ByVal BE As Compras_Orden_Detalle_Dist_Unidades_BE) As Boolean
        Return Compra_Orden_DAO.Nuevo_Compras_Orden_Detalle_Dist_Unidades(BE)
    End Function

    Public Shared Function Eliminar_Compras_Orden_Detalle_Dist_Unidades(ByVal idOrden As Integer, ByVal codigo_producto As String) As Boolean
        Return Compra_Orden_DAO.Eliminar_Compras_Orden_Detalle_Dist_Unidades(idOrden, codigo_producto)
    End Function

    ''' <summary>
    ''' Quick edit passes only the delivery date and the sin_interface text, with no full
    ''' Compra_Orden_BE.
    ''' </summary>
    Public Shared Function ActualizaOC_EdicionRapida(idOrden As Integer, idAuditoria As Integer, fecha_entrega As Date, sin_interface As String) As Boolean
        Return Compra_Orden_DAO.ActualizaOC_EdicionRapida(idOrden, idAuditoria, fecha_entrega, sin_interface)
    End Function

    Public Shared Function ObtenerCostoRecepcionadoSolesyDolaresPorOC(ByVal idorden As Integer) As DataTable
        Return Compra_Orden_DAO.ObtenerCostoRecepcionadoSolesyDolaresPorOC(idorden)
    End Function


End Class
