' Stand-in for the data tier: Documento_Recepcion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Recepcion_DAO

    Public Shared Function Actualiza(BE As Documento_Recepcion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(Codigo_Recepcion As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Recepcion, IdAuditoria)
    End Function

    Public Shared Function Extorna(Codigo_Recepcion As Integer, IdAuditoria As Integer, IdProvision As Integer, IdVoucher As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Recepcion, IdAuditoria, IdProvision, IdVoucher)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Recepcion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Recepcion)
    End Function

    Public Shared Function Nuevo(BE As Documento_Recepcion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obener_Codigo_Top(Codigo_Recepcion As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Recepcion)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Recepcion As Integer) As Documento_Recepcion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Recepcion)
    End Function

    Public Shared Function Obtener_Codigo_Recepcion(Tipo_Persona As Integer, IdPersona As Integer, Codigo_Documento As String, Documento As String, Filtro As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Persona, IdPersona, Codigo_Documento, Documento, Filtro)
    End Function

    Public Shared Function Rechaza(Codigo_Recepcion As Integer, Obs_Rechazado As String, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Recepcion, Obs_Rechazado, IdAuditoria)
    End Function

    Public Shared Function ReEnvia(Codigo_Recepcion As Integer, IdAuditoria As Integer, Obs_ReEnviado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Recepcion, IdAuditoria, Obs_ReEnviado)
    End Function
End Class
