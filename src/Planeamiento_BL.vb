' Relays production-plan requests from callers to one Planeamiento_DAO object and returns its
' results unchanged. Calls fall into two regions: plan records with their BA, tracking and budget
' queries, and per-phase BA rows handled as whole DataTables. Nothing here validates or converts
' arguments; the DAO created with each instance is the only state.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Planeamiento_BL


    Private DAO As New Planeamiento_DAO

#Region "Plan"

    Function TraerDatosParaBA(ByVal idEmpresa As Integer, ByVal pMarca As String, ByVal pCategoria As String, ByVal pLinea As String, ByVal pTemporada As String) As DataSet
        Return DAO.TraerDatosParaBA(idEmpresa, pMarca, pCategoria, pLinea, pTemporada)
    End Function

    Function TraerPlan(ByVal pMarca As String, ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return DAO.TraerPlan(pMarca, Fecha_Inicio, Fecha_Fin)
    End Function

    Function TraerNroPadresFase(ByVal filtro As String) As DataTable
        Return DAO.TraerNroPadresFase(filtro)
    End Function

    Function TraerSeguimientoBA(ByVal filtro As String) As DataTable
        Return DAO.TraerSeguimientoBA(filtro)
    End Function

    Function TraerpresupuestoBA(ByVal filtro As String) As DataTable
        Return DAO.TraerpresupuestoBA(filtro)
    End Function

    Function TraerResumenBA(ByVal filtro As String) As DataTable
        Return DAO.TraerResumenBA(filtro)
    End Function
    ''' <summary>
    ''' Calls the DAO's single-String TraerPlan overload, distinct from the marca and date-range
    ''' TraerPlan above, so both routes share one DAO method name.
    ''' </summary>
    Function TraerPlanBAcbo(ByVal filtro As String) As DataTable
        Return DAO.TraerPlan(filtro)
    End Function

    Function Obtener(ByVal idregistro As Integer) As Planeamiento_BE
        Return DAO.Obtener(idregistro)
    End Function

    Function Nuevo(ByVal BE As Planeamiento_BE) As Boolean
        Return DAO.Nuevo(BE)
    End Function

    Function Actualiza(ByVal BE As Planeamiento_BE) As Boolean
        Return DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Both ids are Strings here, while TraerPlanBA takes idplan and idplan_ba as Integer.
    ''' </summary>
    Function Eliminar(ByVal idplan As String, ByVal idplan_ba As String) As Boolean
        Return DAO.Eliminar(idplan, idplan_ba)
    End Function
#End Region

#Region "Plan BA"

    Function CrearBA(ByVal TBPlan As DataTable, ByVal IdPlan As Integer, ByVal NroFase As Integer) As Boolean
        Return DAO.CrearBA(TBPlan, IdPlan, NroFase)
    End Function

    ''' <summary>
    ''' When idplan_ba is omitted its default is forwarded like any other value, so only the DAO
    ''' decides how it affects the result; TraerPlanBA does the same with 0.
    ''' </summary>
    Function TraerPlanBAParaCola(ByVal idplan As String, Optional ByVal idplan_ba As String = "") As DataTable
        Return DAO.TraerPlanBAParaCola(idplan, idplan_ba)
    End Function

    Function TraerPlanBA(ByVal idplan As Integer, ByVal NroFase As Integer, Optional ByVal idplan_ba As Integer = 0) As DataTable
        Return DAO.TraerPlanBA(idplan, NroFase, idplan_ba)
    End Function
    Function TraerPlanBAResumen(ByVal idplan As Integer, ByVal idfase As Integer) As DataTable
        Return DAO.TraerPlanBAResumen(idplan, idfase)
    End Function

    ''' <summary>
    ''' This overload targets one BA row by ids and the next takes a DataTable of rows; both forward
    ''' objCola, typed Object and Nothing when omitted.
    ''' </summary>
    Function CambiarEstadoFase(ByVal idplan_ba As Integer, ByVal idplan As Integer, ByVal fase As Integer, Optional objCola As Object = Nothing) As Boolean
        Return DAO.CambiarEstadoFase(idplan_ba, idplan, fase, objCola)
    End Function

    Function CambiarEstadoFase(ByVal TBPlanBA As DataTable, ByVal fase As Integer, Optional objCola As Object = Nothing) As Boolean
        Return DAO.CambiarEstadoFase(TBPlanBA, fase, objCola)
    End Function

    ''' <summary>
    ''' tipoEdicion and idEliminadas go to the DAO as plain strings alongside the table; their
    ''' accepted format is set there.
    ''' </summary>
    Function ActualizarPlanBA(ByVal TBPlanBA As DataTable, ByVal tipoEdicion As String, ByVal idEliminadas As String) As Boolean
        Return DAO.ActualizarPlanBA(TBPlanBA, tipoEdicion, idEliminadas)
    End Function

    Function ActualizarIdOrden(ByVal filtro As String, ByVal idOrden As Integer) As Boolean
        Return DAO.ActualizarIdOrden(filtro, idOrden)
    End Function

#End Region

End Class
