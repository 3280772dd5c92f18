' Forwards development-order operations to OrdenDesarrollo_DAO, covering orders, recipes, phase
' moves, reports, collections and production templates. Most members are Shared, but
' Actualizar_Fase is an instance member, so callers need an OrdenDesarrollo_BL object to use it.
' Creating and updating an order carry a foto_produccion_be together with the order entity, so the
' DAO receives both in a single call. No state or validation lives here; every result comes back
' exactly as the DAO returns it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class OrdenDesarrollo_BL
    Public Shared Function Listar_Todos(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return OrdenDesarrollo_DAO.Listar_Todos(desde, hasta)
    End Function

    ''' <summary>
    ''' The order and its photo entity are passed together, and the Boolean result covers the whole
    ''' DAO call.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As OrdenDesarrollo_BE, ByVal be_foto As foto_produccion_be) As Boolean
        Return OrdenDesarrollo_DAO.Nuevo(BE, be_foto)
    End Function

    Public Shared Function Obtener(ByVal idod As Integer) As OrdenDesarrollo_BE
        Return OrdenDesarrollo_DAO.Obtener(idod)
    End Function

    Public Shared Function Actualiza(ByVal BE As OrdenDesarrollo_BE, ByVal be_foto As foto_produccion_be) As Boolean
        Return OrdenDesarrollo_DAO.Actualiza(BE, be_foto)
    End Function

    ''' <summary>
    ''' Needs no input; the returned id comes entirely from the DAO.
    ''' </summary>
    Public Shared Function Obtener_idod() As Integer
        Return OrdenDesarrollo_DAO.Obtener_idod
    End Function

    Public Shared Function Anula(ByVal idod As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return OrdenDesarrollo_DAO.Anula(idod, IdAuditoria)
    End Function


	''' <summary>
	''' Not Shared, unlike its neighbours, so it has to be called on an instance even though it uses
	''' no instance state.
	''' </summary>
	Public Function Actualizar_Fase(ByVal IdOd As Integer, ByVal IdAuditoria As Integer, ByVal IdFase As Integer, ByVal idresponsable As Integer, ByVal fecha_inicio As Date) As Boolean
		Return OrdenDesarrollo_DAO.Actualizar_Fase(IdOd, IdAuditoria, IdFase, idresponsable, fecha_inicio)
	End Function

    Public Shared Function Actualiza_receta(ByVal BE As OrdenDesarrollo_BE) As Boolean
        Return OrdenDesarrollo_DAO.Actualiza_receta(BE)
    End Function

    Public Shared Function Listar_Todos_receta(ByVal idod As Integer) As DataTable
        Return OrdenDesarrollo_DAO.Listar_Todos_receta(idod)
    End Function

    ''' <summary>
    ''' The eight values are passed in the same order as declared, so callers must supply
    ''' idfase_anterior before fecha_inicio and Actualiza before Iditem.
    ''' </summary>
    Public Shared Function Actualizar_dias_Fase(ByVal IdOd As Integer, ByVal IdAuditoria As Integer, ByVal IdFase As Integer, ByVal idresponsable As Integer, ByVal idfase_anterior As Integer, ByVal fecha_inicio As Date, ByVal Actualiza As Integer, ByVal Iditem As Integer) As Boolean
        Return OrdenDesarrollo_DAO.Actualizar_dias_Fase(IdOd, IdAuditoria, IdFase, idresponsable, idfase_anterior, fecha_inicio, Actualiza, Iditem)
    End Function

    ''' <summary>
    ''' Calls listar_reporte_od; VB resolves names without regard to case.
    ''' </summary>
    Public Shared Function Listar_Reporte_Od(ByVal idempresa As Integer) As DataTable
        Return OrdenDesarrollo_DAO.listar_reporte_od(idempresa)
    End Function

    Public Shared Function Obtener_Cantidad_Desarrollo(ByVal idod As Integer) As Integer
        Return OrdenDesarrollo_DAO.Obtener_Cantidad_Desarrollo(idod)
    End Function

	Public Shared Function Listar_Colecciones() As DataTable
		Return OrdenDesarrollo_DAO.Listar_Colecciones()
	End Function

    ''' <summary>
    ''' Forwards company first and then marca, matching the DAO's parameter order.
    ''' </summary>
    Public Shared Function Listar_Plantillas_Produccion(codigo_empresa As Integer, marca As Integer) As DataTable
        Return OrdenDesarrollo_DAO.Listar_Plantillas_Produccion(codigo_empresa,marca)
    End Function

    Public Shared Function Listar_Detalle_Plantilla(codigo_plantilla As Integer) As DataTable
        Return OrdenDesarrollo_DAO.Listar_Detalle_Plantilla(codigo_plantilla)
    End Function

    ''' <summary>
    ''' Returns the DAO's String answer unchanged; how a valid or invalid code is represented is
    ''' defined there.
    ''' </summary>
    Public Shared Function Validar_Codigo_Idod(ByVal codigo As String) As String
        Return OrdenDesarrollo_DAO.Validar_Codigo_Idod(codigo)
    End Function
End Class
