' Stand-in for the data tier: Requerimiento_Kardex_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Requerimiento_Kardex_DAO

    Public Shared Function Actualiza(BE As Requerimiento_Kardex_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza(BE As Requerimiento_Kardex_BE, IsReqTela As Boolean) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, IsReqTela)
    End Function

    Public Shared Function Anula(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria)
    End Function

    Public Shared Function Aprueba(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_Aprobado As String, IsReqTela As Boolean) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria, Obs_Aprobado, IsReqTela)
    End Function

    Public Shared Function Cerrar(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria)
    End Function

    Public Shared Function Extorna(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdRequerimiento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdRequerimiento)
    End Function

    Public Shared Function Nuevo(BE As Requerimiento_Kardex_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo(BE As Requerimiento_Kardex_BE, IsReqTela As Boolean) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, IsReqTela)
    End Function

    Public Shared Function Obtener_Cabecera(IdRequerimiento As Integer) As Requerimiento_Kardex_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdRequerimiento)
    End Function

    Public Shared Function Obtener_Fecha() As Date
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Recepciona(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_Recepcionado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria, Obs_Recepcionado)
    End Function

    Public Shared Function Rechaza(IdRequerimiento As Integer, Obs_Rechazado As String, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, Obs_Rechazado, IdAuditoria)
    End Function

    Public Shared Function ReEnvia(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_ReEnviado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria, Obs_ReEnviado)
    End Function

    Public Shared Function Retornar(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdRequerimiento, IdAuditoria)
    End Function
End Class
