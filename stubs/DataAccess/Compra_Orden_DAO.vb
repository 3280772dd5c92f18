' Stand-in for the data tier: Compra_Orden_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Compra_Orden_DAO

    Public Shared Function Actualiza(BE As Compra_Orden_BE, TBCC As DataTable, BEAdjuntar As Adjuntar_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBCC, BEAdjuntar)
    End Function

    Public Shared Function actualizaAvance(be As Compra_Orden_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function actualizaGlosa(idOrden As Integer, idAuditoria As Integer, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, idAuditoria, glosa)
    End Function

    Public Shared Function ActualizaOC_EdicionRapida(idOrden As Integer, idAuditoria As Integer, fecha_entrega As Date, sin_interface As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, idAuditoria, fecha_entrega, sin_interface)
    End Function

    Public Shared Function Anula(IdOrden As Integer, IdAuditoria As Integer, Documento As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdOrden, IdAuditoria, Documento)
    End Function

    Public Shared Function anularOC(idOden As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOden, idAuditoria)
    End Function

    Public Shared Function aprobacionesMultiplesPorUsuario(codigo_usuario As String, codigo_documento As String, flag_corporativo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario, codigo_documento, flag_corporativo)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuario(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuarioPPTO(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function aprobacionPorUsuarioOC(idbandeja As Integer, idorden As Integer, idauditoria As Integer, requerido As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idbandeja, idorden, idauditoria, requerido)
    End Function

    Public Shared Function aprobarOC(idOrden As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, idAuditoria)
    End Function

    Public Shared Function aprobarOCPPTO(idOrden As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, idAuditoria)
    End Function

    Public Shared Function Aprueba(IdOrden As Integer, IdAuditoria As Integer, Obs_Aprobado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdOrden, IdAuditoria, Obs_Aprobado)
    End Function

    Public Shared Function asociar_ot(idot As Integer, idauditoria As Integer, idorden As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idot, idauditoria, idorden)
    End Function

    Public Shared Function atenderDetalleOC(idorden As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idorden, idauditoria)
    End Function

    Public Shared Function buscaAprobadorPPTO(idorden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idorden)
    End Function

    Public Shared Function buscaAprobadorSuperior(idbandeja As Integer, nivel As Integer, flag_corportivo As Boolean) As Hashtable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idbandeja, nivel, flag_corportivo)
    End Function

    Public Shared Function busquedaProductoEnOC(filtroBusqueda As String, TipoBusqueda As Definiciones.eTipoBusqueda, idCategoria As Integer, idLinea As Integer, IdProveedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtroBusqueda, TipoBusqueda, idCategoria, idLinea, IdProveedor)
    End Function

    Public Shared Function cambiaEstadoOC(idOrden As Integer, idauditoria As Integer, codigo_estado As String, glosa As String, campos_adicionales As String, Valor As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, idauditoria, codigo_estado, glosa, campos_adicionales, Valor)
    End Function

    Public Shared Function centroCostoPorProyecto() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function desaprobacionesMultiplesPorUsuario(codigo_usuario As String, codigo_documento As String, fechaInicio As Date, fechaFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario, codigo_documento, fechaInicio, fechaFin)
    End Function

    Public Shared Function desaprobarOC(idOden As Integer, idAuditoria As Integer, comentario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOden, idAuditoria, comentario)
    End Function

    Public Shared Function desasociar_ot(idot As Integer, idauditoria As Integer, idorden As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idot, idauditoria, idorden)
    End Function

    Public Shared Function EliminarDistribucionTienda(idOrden As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idOrden)
    End Function

    Public Shared Function Eliminar_Compras_Orden_Detalle_Dist_Unidades(idOrden As Integer, codigo_producto As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idOrden, codigo_producto)
    End Function

    Public Shared Function envioAprobacion(idOrden As Integer, codigo_usuario As String, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, codigo_usuario, idauditoria)
    End Function

    Public Shared Function envioAprobacionMultiple(codigo_documento As String, idOrden As Integer, idaprobacion As Integer, idauditoria As Integer, usuarios As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigo_documento, idOrden, idaprobacion, idauditoria, usuarios)
    End Function

    Public Shared Function envioAprobacionPPTO(idOrden As Integer, codigo_usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, codigo_usuario)
    End Function

    Public Shared Function Get_Stock_Fecha(codigo_producto As String, idAlmacen As Integer, idEmpresa As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, idAlmacen, idEmpresa)
    End Function

    Public Shared Function glosaCerrado(idOrden As Integer, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, glosa)
    End Function

    Public Shared Function liquidarItem(idorden As Integer, idauditoria As Integer, codigo_producto As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idorden, idauditoria, codigo_producto, glosa)
    End Function

    Public Shared Function listaCabeceraPorSC(idsolicitud As Integer, codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsolicitud, codigo_producto)
    End Function

    Public Shared Function listaCuentas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarCentroCosto(idFactor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idFactor)
    End Function

    Public Shared Function ListarCentroCostoPorGrupo(idFactor As Integer, centroPadre As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idFactor, centroPadre)
    End Function

    Public Shared Function ListarDetalles(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ListarGrupo() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarTipoFactor() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_compras_orden_detalle_dist_unidades(idorden As Integer, codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idorden, codigo_producto)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Impo(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String, dtCompras As DataTable) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro, dtCompras)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Orden_Servicio(idpersona As Integer, idot As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona, idot)
    End Function

    Public Shared Function Listar_Todos_Cabecera_Tienda(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String, IdAlmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro, IdAlmacen)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdOrden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden)
    End Function

    Public Shared Function Listar_Todos_Detalles2(IdOrden As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden, filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles3(NroOrden As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), NroOrden, filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones(IdOrden As Integer, Codigo_Producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden, Codigo_Producto)
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones_centrocosto(idorden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idorden)
    End Function

    Public Shared Function Nuevo(BE As Compra_Orden_BE, TBCC As DataTable, BEAdjuntar As Adjuntar_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBCC, BEAdjuntar)
    End Function

    Public Shared Function Nuevo_Compras_Orden_Detalle_Dist_Unidades(BE As Compras_Orden_Detalle_Dist_Unidades_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Dist_Tienda(BE As Compra_Orden_Dist_Tienda_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ObtenerCostoRecepcionadoSolesyDolaresPorOC(idorden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idorden)
    End Function

    Public Shared Function ObtenerPrecio(codigoProd As String, filtro As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigoProd, filtro)
    End Function

    Public Shared Function ObtenerProveedor(IdPersona As Integer, codigo_moneda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, codigo_moneda)
    End Function

    Public Shared Function ObtenerProveedoresXCuentaBanco() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener_Cabecera(IdOrden As Integer) As Compra_Orden_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden)
    End Function

    Public Shared Function Obtener_Dist_Tienda(IdOrden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden)
    End Function

    Public Shared Function Obtener_Producto(idorden As Integer, codigoProducto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idorden, codigoProducto)
    End Function

    Public Shared Function procesamientoSCOC(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function resumenCompras(idpersona As Integer, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona, desde, hasta)
    End Function

    Public Shared Function rutaAprobacion(idbandeja As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idbandeja)
    End Function

    Public Shared Function traerAvances(IdOrden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden)
    End Function

    Public Shared Function traerCriteriosExteriorPorID(IdOrden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOrden)
    End Function
End Class
