' Stand-in for the data tier: AcuerdoProveedor_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AcuerdoProveedor_DAO

    Public Shared Function actualizar(BE As AcuerdosProveedor_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(idAcuerdo As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idAcuerdo, idAuditoria)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuario(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function aprobarOC(idOrden As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOrden, idAuditoria)
    End Function

    Public Shared Function desaprobarOC(idOden As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idOden, idAuditoria)
    End Function

    Public Shared Function envioAprobacion(idacuerdo As Integer, codigo_usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idacuerdo, codigo_usuario)
    End Function

    Public Shared Function listaAcuerdosCabecera(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function nuevo(BE As AcuerdosProveedor_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerAcuerdoCabecera(idAcuerdo As Integer) As AcuerdosProveedor_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idAcuerdo)
    End Function

    Public Shared Function traerAcuerdoDetalle(idAcuerdo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idAcuerdo)
    End Function

    Public Shared Function verificaProductoConAcuerdo(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function
End Class
