' Forwards each Compra_Solicitud operation to the same-named shared method of
' Compra_Solicitud_DAO, with the arguments in the same order, and returns the DAO's result
' unchanged. The class keeps no state and adds no checks or exception handling, so validation,
' persistence and error reporting all happen in the DAO. System.Data.Common is imported only for
' the DbTransaction parameter of Atiende, which is the one method here that accepts the caller's
' own transaction. Reads return DataTables or a Compra_Solicitud_BE. State changes return Boolean,
' except Nuevo, which returns Int32, and atiendeSC, which is untyped.
Imports System.Data.Common
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Compra_Solicitud_BL

#Region "Select"

    ''' <summary>
    ''' Filtro is passed through as given. Its format is interpreted by the DAO, not here.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime, ByVal Filtro As String) As DataTable
        Return Compra_Solicitud_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdSolicitud As Int32) As DataTable
        Return Compra_Solicitud_DAO.Listar_Todos_Detalles(IdSolicitud)
    End Function

    ''' <summary>
    ''' Listar_Todos_Detalles_Recepcionados and traerDetallesRecepcionados both take no arguments
    ''' but call different DAO methods. Their results can therefore differ, even though neither one
    ''' filters anything here.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Recepcionados() As DataTable
        Return Compra_Solicitud_DAO.Listar_Todos_Detalles_Recepcionados()
    End Function

    Public Shared Function traerDetallesRecepcionados() As DataTable
        Return Compra_Solicitud_DAO.traerDetallesRecepcionados()
    End Function

    ''' <summary>
    ''' Narrows the distribution rows by both IdSolicitud and Codigo_Producto.
    ''' Listar_Todos_Detalles_Distribuciones_centrocosto passes only the id.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Distribuciones(ByVal IdSolicitud As Int32, ByVal Codigo_Producto As String) As DataTable
        Return Compra_Solicitud_DAO.Listar_Todos_Detalles_Distribuciones(IdSolicitud, Codigo_Producto)
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones_centrocosto(ByVal IdSolicitud As Int32) As DataTable
        Return Compra_Solicitud_DAO.Listar_Todos_Detalles_Distribuciones_centrocosto(IdSolicitud)
    End Function

    Public Shared Function DistribucionCentroCostoPorCodigo(ByVal IdSolicitud As Int32, ByVal codigo_producto As String) As DataTable
        Return Compra_Solicitud_DAO.DistribucionCentroCostoPorCodigo(IdSolicitud, codigo_producto)
    End Function

#End Region

#Region "Insert"

    ''' <summary>
    ''' TBCC is forwarded together with BE in one call. The Int32 returned by
    ''' Compra_Solicitud_DAO.Nuevo is passed back unchanged.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Compra_Solicitud_BE, ByVal TBCC As DataTable) As Int32
        Return Compra_Solicitud_DAO.Nuevo(BE, TBCC)
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdSolicitud As Int32) As Compra_Solicitud_BE
        Return Compra_Solicitud_DAO.Obtener_Cabecera(IdSolicitud)
    End Function

    Public Shared Function Obtener_Fecha() As DateTime
        Return Compra_Solicitud_DAO.Obtener_Fecha()
    End Function

#End Region

#Region "Update"

    ''' <summary>
    ''' TBCC is optional and defaults to Nothing. Callers that omit it send a null table to the DAO,
    ''' which leaves the DAO to deal with a missing table.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Compra_Solicitud_BE, Optional ByVal TBCC As DataTable = Nothing) As Boolean
        Return Compra_Solicitud_DAO.Actualiza(BE, TBCC)
    End Function

    Public Shared Function Aprueba(ByVal IdSolicitud As Int32, ByVal IdAuditoria As Int32, ByVal Obs_Aprobado As String) As Boolean
        Return Compra_Solicitud_DAO.Aprueba(IdSolicitud, IdAuditoria, Obs_Aprobado)
    End Function

    Public Shared Function Recepciona(ByVal IdSolicitud As Int32, ByVal IdAuditoria As Int32, ByVal Obs_Recepcionado As String) As Boolean
        Return Compra_Solicitud_DAO.Recepciona(IdSolicitud, IdAuditoria, Obs_Recepcionado)
    End Function

    ''' <summary>
    ''' The parameter order here is IdSolicitud, Obs_Rechazado, IdAuditoria. In Aprueba and
    ''' Recepciona the observation string comes last instead, so callers must follow this order.
    ''' </summary>
    Public Shared Function Rechaza(ByVal IdSolicitud As Int32, ByVal Obs_Rechazado As String, ByVal IdAuditoria As Int32) As Boolean
        Return Compra_Solicitud_DAO.Rechaza(IdSolicitud, Obs_Rechazado, IdAuditoria)
    End Function

    Public Shared Function Anula(ByVal IdSolicitud As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Compra_Solicitud_DAO.Anula(IdSolicitud, IdAuditoria)
    End Function

    Public Shared Function Extorna(ByVal IdSolicitud As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Compra_Solicitud_DAO.Extorna(IdSolicitud, IdAuditoria)
    End Function

    Public Shared Function ReEnvia(ByVal IdSolicitud As Int32, ByVal IdAuditoria As Int32, ByVal Obs_ReEnviado As String) As Boolean
        Return Compra_Solicitud_DAO.ReEnvia(IdSolicitud, IdAuditoria, Obs_ReEnviado)
    End Function

    ''' <summary>
    ''' Identifies the user by the codigo_usuario string, not by an IdAuditoria.
    ''' aprobacionesPedientesPorUsuario uses the same kind of key.
    ''' </summary>
    Public Shared Function envioAprobacion(ByVal idSolicitud As Int32, ByVal codigo_usuario As String) As Boolean
        Return Compra_Solicitud_DAO.envioAprobacion(idSolicitud, codigo_usuario)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuario(ByVal codigo_usuario As String) As DataTable
        Return Compra_Solicitud_DAO.aprobacionesPedientesPorUsuario(codigo_usuario)
    End Function

    Public Shared Function aprobarSC(ByVal idSolicitud As Int32, ByVal idAuditoria As Int32) As Boolean
        Return Compra_Solicitud_DAO.aprobarSC(idSolicitud, idAuditoria)
    End Function

    Public Shared Function desaprobarSC(ByVal idSolicitud As Int32, ByVal idAuditoria As Int32, ByVal obs As String) As Boolean
        Return Compra_Solicitud_DAO.desaprobarSC(idSolicitud, idAuditoria, obs)
    End Function

    Public Shared Function listaDetalleSoliditudesAprobadas() As DataTable
        Return Compra_Solicitud_DAO.listaDetalleSoliditudesAprobadas()
    End Function

    Public Shared Function buscaSCenPF(ByVal idsolicitud As Int32) As Boolean
        Return Compra_Solicitud_DAO.buscaSCenPF(idsolicitud)
    End Function

    Public Shared Function buscaSCenOC(ByVal idsolicitud As Int32) As Boolean
        Return Compra_Solicitud_DAO.buscaSCenOC(idsolicitud)
    End Function

    ''' <summary>
    ''' codigo_estado, glosa, campos_adicionales and the optional SQLAdicional are all forwarded as
    ''' raw strings. Nothing here checks their content, so the DAO receives exactly what the caller
    ''' builds.
    ''' </summary>
    Public Shared Function cambiaEstadoSC(ByVal idsolicitud As Int32, ByVal idauditoria As Int32, ByVal codigo_estado As String, ByVal glosa As String, ByVal campos_adicionales As String, Optional ByVal SQLAdicional As String = "") As Boolean
        Return Compra_Solicitud_DAO.cambiaEstadoSC(idsolicitud, idauditoria, codigo_estado, glosa, campos_adicionales, SQLAdicional)
    End Function

    ''' <summary>
    ''' Only the TBDet table is passed, with no id or auditoria argument. Whatever identifies the
    ''' affected items must travel inside TBDet itself.
    ''' </summary>
    Public Shared Function cambiaEstadoItemSC(ByVal TBDet As DataTable) As Boolean
        Return Compra_Solicitud_DAO.cambiaEstadoItemSC(TBDet)
    End Function

    ''' <summary>
    ''' The caller owns the transaction object. This method only passes it to the DAO, so the work
    ''' can run inside the caller's transaction. Committing or rolling back stays with the caller
    ''' after all related calls finish.
    ''' </summary>
    Public Shared Function Atiende(ByVal IdSolicitud As Int32,
                        ByVal IdAuditoria As Int32,
                        ByVal Codigo_Producto As String,
                        ByVal Cantidad_Atendida_Solicitud As Decimal,
                        ByVal Cantidad_Proforma_Solicitud As Decimal,
                        ByVal Obs As String, ByVal transaction As DbTransaction) As Boolean
        Return Compra_Solicitud_DAO.Atiende(IdSolicitud,
                        IdAuditoria,
                        Codigo_Producto,
                        Cantidad_Atendida_Solicitud,
                        Cantidad_Proforma_Solicitud,
                        Obs, transaction)
    End Function

    Public Shared Function actualizaEstadoSC(ByVal idsolicitud As Int32) As Boolean
        Return Compra_Solicitud_DAO.actualizaEstadoSC(idsolicitud)
    End Function

    ''' <summary>
    ''' The function is declared without an As clause, so its return type is Object. The DAO's
    ''' result is handed back without any conversion.
    ''' </summary>
    Public Shared Function atiendeSC(ByVal idsolicitud As Integer, ByVal glosa As String)
        Return Compra_Solicitud_DAO.atiendeSC(idsolicitud, glosa)
    End Function

    'nuevo liquidar item
    Public Shared Function liquidarItem(ByVal idsolicitud As Integer, ByVal codigo_producto As String, ByVal glosa As String) As Boolean
        Return Compra_Solicitud_DAO.liquidarItem(idsolicitud, codigo_producto, glosa)
    End Function

    ''' <summary>
    ''' Takes codigo_estado and glosa as cambiaEstadoSC does, but without campos_adicionales or
    ''' SQLAdicional. It calls its own DAO method.
    ''' </summary>
    Public Shared Function RetornarSCATotalEnOC(ByVal idsolicitud As Int32, ByVal idauditoria As Int32, ByVal codigo_estado As String, ByVal glosa As String) As Boolean
        Return Compra_Solicitud_DAO.RetornarSCATotalEnOC(idsolicitud, idauditoria, codigo_estado, glosa)
    End Function

    Public Shared Function atenderItem(ByVal idsolicitud As Integer, ByVal codigo_producto As String, ByVal glosa As String) As Boolean
        Return Compra_Solicitud_DAO.atenderItem(idsolicitud, codigo_producto, glosa)
    End Function

    ''' <summary>
    ''' resumen is forwarded as a Boolean flag alongside the date range and product code. How it
    ''' shapes the returned DataTable is decided by the DAO.
    ''' </summary>
    Public Shared Function traerSolicitudesPorCodigo(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime, ByVal codigo_producto As String, ByVal resumen As Boolean) As DataTable
        Return Compra_Solicitud_DAO.traerSolicitudesPorCodigo(Fecha_Inicio, Fecha_Fin, codigo_producto, resumen)
    End Function

#End Region

End Class
