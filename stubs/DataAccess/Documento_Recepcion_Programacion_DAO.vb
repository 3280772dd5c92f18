' Stand-in for the data tier: Documento_Recepcion_Programacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Recepcion_Programacion_DAO

    Public Shared Function Actualiza(BE As Documento_Recepcion_Programacion_BE, TB As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TB)
    End Function

    Public Shared Function Anula(Codigo_Programacion As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Programacion, IdAuditoria)
    End Function

    Public Shared Function Aprueba(Codigo_Programacion As Integer, IdAuditoria As Integer, Obs_Aprobado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Programacion, IdAuditoria, Obs_Aprobado)
    End Function

    Public Shared Function Envia(Codigo_Programacion As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Programacion, IdAuditoria)
    End Function

    Public Shared Function Listar_Todos(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Nuevo(BE As Documento_Recepcion_Programacion_BE, TB As DataTable) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TB)
    End Function

    Public Shared Function Obtener(Codigo_Programacion As Integer) As Documento_Recepcion_Programacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Programacion)
    End Function

    Public Shared Function Obtener_Fecha() As Date
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
