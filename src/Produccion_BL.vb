' Exposes production-order operations by forwarding each call to Produccion_DAO, and mixes two
' access styles. Instance methods go through the DAO object that each Produccion_BL creates for
' itself, while the three Shared report functions call Produccion_DAO's shared members directly
' and never touch that field. Arguments and results pass through unchanged, so date ranges, ids
' and failures are handled only by the DAO.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Produccion_BL
    ''' <summary>
    ''' Private per-instance DAO, built at construction and used by every non-Shared method.
    ''' </summary>
    Dim DAO As New Produccion_DAO
    Public Function nuevo(ByVal BE As Produccion_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(ByVal BE As Produccion_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    Public Function anula(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        ' Calls DAO.Anula; VB resolves names without regard to case, so this is the DAO's Anula
        ' member.
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(ByVal id As Integer) As Produccion_BE
        Return DAO.traerPorID(id)
    End Function

    Public Function traerTodos(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function
    ''' <summary>
    ''' Calls DAO.Traer_Historial over the same desde-to-hasta range shape that traerTodos uses.
    ''' </summary>
    Public Function traer_historial(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.Traer_Historial(desde, hasta)
    End Function

    Public Function traerListaOP() As DataTable
        Return DAO.traerListaOP()
    End Function

    ''' <summary>
    ''' Looks up by codigo_produccion, while traerPorID takes a generic id.
    ''' </summary>
    Public Function traerOPPorID(ByVal codigo_produccion As Integer) As Produccion_BE
        Return DAO.traerOPPorID(codigo_produccion)
    End Function

    Public Function traerProduccion(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.traerProduccion(desde, hasta)
    End Function
    Public Function traerDetallePorID(ByVal IDOT As Integer) As DataTable
        Return DAO.traerDetallePorID(IDOT)
    End Function
    ''' <summary>
    ''' Keyed by the same IDOT that traerDetallePorID uses, so a header and its details can be
    ''' fetched with a single id.
    ''' </summary>
    Public Function CabeceraConsumosPorOT(ByVal IDOT As Integer) As DataTable
        Return DAO.CabeceraConsumosPorOT(IDOT)
    End Function


    Public Function traerServiciosPorOT(ByVal id As Integer) As DataTable
        Return DAO.traerServiciosPorOT(id)
    End Function

    ''' <summary>
    ''' Updates consumption with the same Produccion_BE type that actualizar uses; the DAO decides
    ''' which fields each call writes.
    ''' </summary>
    Public Function actualizarConsumo(ByVal BE As Produccion_BE) As Boolean
        Return DAO.actualizarConsumo(BE)
    End Function


	''' <summary>
	''' The previous phase id is passed along with the new one, and all five values are forwarded in
	''' declared order.
	''' </summary>
	Public Function Actualizar_Fase(ByVal IdOT As Integer, ByVal IdAuditoria As Integer, ByVal IdFase As Integer, ByVal idresponsable As Integer, ByVal idfase_anterior As Integer) As Boolean
		Return DAO.Actualizar_Fase(IdOT, IdAuditoria, IdFase, idresponsable, idfase_anterior)
	End Function

    ''' <summary>
    ''' Shared, so it works without a Produccion_BL instance and bypasses the DAO field.
    ''' </summary>
    Public Shared Function Presupuestado_Ejecutado(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Produccion_DAO.Presupuestado_Ejecutado(Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Reporte_Op(ByVal idempresa As Integer, ByVal proceso As String) As DataTable
        Return Produccion_DAO.Listar_Reporte_OP(idempresa, proceso)
    End Function

    ''' <summary>
    ''' When the argument is omitted, the default value is forwarded as is.
    ''' </summary>
    Public Shared Function Presupuestado_Ejecutado_Textil(Optional ByVal filtro As String = "") As DataTable
        Return Produccion_DAO.Presupuestado_Ejecutado_Textil(filtro)
    End Function
End Class
