' Forwards supplier-agreement work to AcuerdoProveedor_DAO with no validation, conversion or error
' handling of its own, so arguments reach the data layer unchanged and its results or exceptions
' come straight back. All members are Shared and keep no state between calls, so any required
' order, such as creating an agreement before sending it for approval, is enforced by callers or
' the DAO, not here.
Imports TelviZo.DataAccess

Public Class AcuerdoProveedor_BL

    Public Shared Function nuevo(BE As BusinessEntities.AcuerdosProveedor_BE) As Integer
        ' Unlike the Boolean members, hands back the DAO's Integer unchanged, so what that number
        ' means is set entirely by AcuerdoProveedor_DAO.nuevo.
        Return AcuerdoProveedor_DAO.nuevo(BE)
    End Function
    Public Shared Function listaAcuerdosCabecera(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        ' Both dates pass through as given; nothing here checks that Fecha_Inicio is not after
        ' Fecha_Fin.
        Return AcuerdoProveedor_DAO.listaAcuerdosCabecera(Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function envioAprobacion(ByVal idacuerdo As Integer, ByVal codigo_usuario As String) As Boolean
        Return AcuerdoProveedor_DAO.envioAprobacion(idacuerdo, codigo_usuario)
    End Function

    Public Shared Function traerAcuerdoCabecera(ByVal idAcuerdo As Integer) As BusinessEntities.AcuerdosProveedor_BE
        Return AcuerdoProveedor_DAO.traerAcuerdoCabecera(idAcuerdo)
    End Function

    Public Shared Function aprobacionesPedientesPorUsuario(ByVal codigo_usuario As String) As DataTable
        Return AcuerdoProveedor_DAO.aprobacionesPedientesPorUsuario(codigo_usuario)
    End Function

    Public Shared Function aprobarOC(ByVal idOrden As Integer, ByVal idAuditoria As Integer) As Boolean
        Return AcuerdoProveedor_DAO.aprobarOC(idOrden, idAuditoria)
    End Function

    Public Shared Function desaprobarOC(ByVal idOden As Integer, ByVal idAuditoria As Integer) As Boolean
        Return AcuerdoProveedor_DAO.desaprobarOC(idOden, idAuditoria)
    End Function

    Public Shared Function traerAcuerdoDetalle(ByVal idAcuerdo As Integer) As DataTable
        Return AcuerdoProveedor_DAO.traerAcuerdoDetalle(idAcuerdo)
    End Function

    Public Shared Function actualiza(ByVal BE As BusinessEntities.AcuerdosProveedor_BE) As Boolean
        ' The public name actualiza maps to the DAO's actualizar, so a search for one name will
        ' not find the other.
        Return AcuerdoProveedor_DAO.actualizar(BE)
    End Function

    Public Shared Function anular(ByVal idAcuerdo As Integer, ByVal idAuditoria As Integer) As Boolean
        Return AcuerdoProveedor_DAO.anular(idAcuerdo, idAuditoria)
    End Function

    Public Shared Function verificaProductoConAcuerdo(codigo_producto As String) As DataTable
        Return AcuerdoProveedor_DAO.verificaProductoConAcuerdo(codigo_producto)
    End Function

End Class
