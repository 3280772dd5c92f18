' Stand-in for the data tier: Produccion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Produccion_DAO

    Public Shared Function actualizar(BE As Produccion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizarConsumo(BE As Produccion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualizar_Fase(IdOT As Integer, IdAuditoria As Integer, IdFase As Integer, idresponsable As Integer, idfase_anterior As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdOT, IdAuditoria, IdFase, idresponsable, idfase_anterior)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function CabeceraConsumosPorOT(IDOT As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDOT)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function Listar_Reporte_OP(idempresa As Integer, proceso As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, proceso)
    End Function

    Public Shared Function nuevo(BE As Produccion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Presupuestado_Ejecutado(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Presupuestado_Ejecutado_Textil(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerDetallePorID(IDOT As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDOT)
    End Function

    Public Shared Function traerListaOP() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerOPPorID(codigo_produccion As Integer) As Produccion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_produccion)
    End Function

    Public Shared Function traerPorID(id As Integer) As Produccion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerProduccion(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerServiciosPorOT(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function Traer_Historial(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
