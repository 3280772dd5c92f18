' Stand-in for the data tier: Compra_Solicitud_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Compra_Solicitud_DAO

    Public Shared Function Actualiza(BE As Compra_Solicitud_BE, TBCC As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBCC)
    End Function

    Public Shared Function actualizaEstadoSC(idsolicitud As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idsolicitud)
    End Function

    Public Shared Function Anula(IdSolicitud As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, IdAuditoria)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuario(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function aprobarSC(idSolicitud As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idSolicitud, idAuditoria)
    End Function

    Public Shared Function Aprueba(IdSolicitud As Integer, IdAuditoria As Integer, Obs_Aprobado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, IdAuditoria, Obs_Aprobado)
    End Function

    Public Shared Function atenderItem(idsolicitud As Integer, codigo_producto As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idsolicitud, codigo_producto, glosa)
    End Function

    Public Shared Function Atiende(IdSolicitud As Integer, IdAuditoria As Integer, Codigo_Producto As String, Cantidad_Atendida_Solicitud As Decimal, Cantidad_Proforma_Solicitud As Decimal, Obs As String, transaction As System.Data.Common.DbTransaction) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, IdAuditoria, Codigo_Producto, Cantidad_Atendida_Solicitud, Cantidad_Proforma_Solicitud, Obs, transaction)
    End Function

    Public Shared Function atiendeSC(idsolicitud As Integer, glosa As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsolicitud, glosa)
    End Function

    Public Shared Function buscaSCenOC(idsolicitud As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsolicitud)
    End Function

    Public Shared Function buscaSCenPF(idsolicitud As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsolicitud)
    End Function

    Public Shared Function cambiaEstadoItemSC(TBDet As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBDet)
    End Function

    Public Shared Function cambiaEstadoSC(idsolicitud As Integer, idauditoria As Integer, codigo_estado As String, glosa As String, campos_adicionales As String, SQLAdicional As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idsolicitud, idauditoria, codigo_estado, glosa, campos_adicionales, SQLAdicional)
    End Function

    Public Shared Function desaprobarSC(idSolicitud As Integer, idAuditoria As Integer, obs As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idSolicitud, idAuditoria, obs)
    End Function

    Public Shared Function DistribucionCentroCostoPorCodigo(IdSolicitud As Integer, codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSolicitud, codigo_producto)
    End Function

    Public Shared Function envioAprobacion(idSolicitud As Integer, codigo_usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idSolicitud, codigo_usuario)
    End Function

    Public Shared Function Extorna(IdSolicitud As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, IdAuditoria)
    End Function

    Public Shared Function liquidarItem(idsolicitud As Integer, codigo_producto As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idsolicitud, codigo_producto, glosa)
    End Function

    Public Shared Function listaDetalleSoliditudesAprobadas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdSolicitud As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSolicitud)
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones(IdSolicitud As Integer, Codigo_Producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSolicitud, Codigo_Producto)
    End Function

    Public Shared Function Listar_Todos_Detalles_Distribuciones_centrocosto(IdSolicitud As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSolicitud)
    End Function

    Public Shared Function Listar_Todos_Detalles_Recepcionados() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Compra_Solicitud_BE, TBCC As DataTable) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBCC)
    End Function

    Public Shared Function Obtener_Cabecera(IdSolicitud As Integer) As Compra_Solicitud_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSolicitud)
    End Function

    Public Shared Function Obtener_Fecha() As Date
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Recepciona(IdSolicitud As Integer, IdAuditoria As Integer, Obs_Recepcionado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, IdAuditoria, Obs_Recepcionado)
    End Function

    Public Shared Function Rechaza(IdSolicitud As Integer, Obs_Rechazado As String, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, Obs_Rechazado, IdAuditoria)
    End Function

    Public Shared Function ReEnvia(IdSolicitud As Integer, IdAuditoria As Integer, Obs_ReEnviado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSolicitud, IdAuditoria, Obs_ReEnviado)
    End Function

    Public Shared Function RetornarSCATotalEnOC(idsolicitud As Integer, idauditoria As Integer, codigo_estado As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idsolicitud, idauditoria, codigo_estado, glosa)
    End Function

    Public Shared Function traerDetallesRecepcionados() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerSolicitudesPorCodigo(Fecha_Inicio As Date, Fecha_Fin As Date, codigo_producto As String, resumen As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, codigo_producto, resumen)
    End Function
End Class
