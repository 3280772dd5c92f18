' Stand-in for the data tier: OrdenDesarrollo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class OrdenDesarrollo_DAO

    Public Shared Function Actualiza(BE As OrdenDesarrollo_BE, be_foto As foto_produccion_be) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, be_foto)
    End Function

    Public Shared Function Actualizar_dias_Fase(IdOd As Integer, IdAuditoria As Integer, IdFase As Integer, idresponsable As Integer, idfase_anterior As Integer, fecha_inicio As Date, Actualiza As Integer, Iditem As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdOd, IdAuditoria, IdFase, idresponsable, idfase_anterior, fecha_inicio, Actualiza, Iditem)
    End Function

    Public Shared Function Actualizar_Fase(IdOd As Integer, IdAuditoria As Integer, IdFase As Integer, idresponsable As Integer, fecha_inicio As Date) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdOd, IdAuditoria, IdFase, idresponsable, fecha_inicio)
    End Function

    Public Shared Function Actualiza_receta(BE As OrdenDesarrollo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(idod As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idod, IdAuditoria)
    End Function

    Public Shared Function Listar_Colecciones() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Detalle_Plantilla(codigo_plantilla As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_plantilla)
    End Function

    Public Shared Function Listar_Plantillas_Produccion(codigo_empresa As Integer, marca As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_empresa, marca)
    End Function

    Public Shared Function listar_reporte_od(idempresa As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa)
    End Function

    Public Shared Function Listar_Todos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function Listar_Todos_receta(idod As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Nuevo(BE As OrdenDesarrollo_BE, be_foto As foto_produccion_be) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, be_foto)
    End Function

    Public Shared Function Obtener(idod As Integer) As OrdenDesarrollo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Obtener_Cantidad_Desarrollo(idod As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Obtener_idod() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Validar_Codigo_Idod(codigo As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo)
    End Function
End Class
