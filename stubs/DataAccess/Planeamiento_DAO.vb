' Stand-in for the data tier: Planeamiento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Planeamiento_DAO

    Public Shared Function Actualiza(BE As Planeamiento_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizarIdOrden(filtro As String, idOrden As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), filtro, idOrden)
    End Function

    Public Shared Function ActualizarPlanBA(TBPlanBA As DataTable, tipoEdicion As String, idEliminadas As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBPlanBA, tipoEdicion, idEliminadas)
    End Function

    Public Shared Function CambiarEstadoFase(TBPlanBA As DataTable, fase As Integer, objCola As Object) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBPlanBA, fase, objCola)
    End Function

    Public Shared Function CambiarEstadoFase(idplan_ba As Integer, idplan As Integer, fase As Integer, objCola As Object) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idplan_ba, idplan, fase, objCola)
    End Function

    Public Shared Function CrearBA(TBPlan As DataTable, IdPlan As Integer, NroFase As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TBPlan, IdPlan, NroFase)
    End Function

    Public Shared Function Eliminar(idplan As String, idplan_ba As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idplan, idplan_ba)
    End Function

    Public Shared Function Nuevo(BE As Planeamiento_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idregistro As Integer) As Planeamiento_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idregistro)
    End Function

    Public Shared Function TraerDatosParaBA(idEmpresa As Integer, pMarca As String, pCategoria As String, pLinea As String, pTemporada As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idEmpresa, pMarca, pCategoria, pLinea, pTemporada)
    End Function

    Public Shared Function TraerNroPadresFase(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerPlan(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerPlan(pMarca As String, Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), pMarca, Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function TraerPlanBA(idplan As Integer, NroFase As Integer, idplan_ba As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idplan, NroFase, idplan_ba)
    End Function

    Public Shared Function TraerPlanBAParaCola(idplan As String, idplan_ba As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idplan, idplan_ba)
    End Function

    Public Shared Function TraerPlanBAResumen(idplan As Integer, idfase As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idplan, idfase)
    End Function

    Public Shared Function TraerpresupuestoBA(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerResumenBA(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerSeguimientoBA(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
