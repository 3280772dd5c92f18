' Forwards requests for received documents to Documento_Recepcion_DAO. Each function returns the
' DAO's result unchanged and adds no validation. Every operation except listing and lookup takes
' the Integer Codigo_Recepcion as its key. Obtener_Codigo_Recepcion is how a caller gets that key
' from person and document details.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Documento_Recepcion_BL
    ''' <summary>
    ''' The date range and filter reach the DAO unchecked.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As Date, _
                                                     ByVal Fecha_Fin As Date, _
                                                         ByVal Filtro As String) As DataTable
        Return Documento_Recepcion_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Recepcion As Integer) As DataTable
        Return Documento_Recepcion_DAO.Listar_Todos_Detalles(Codigo_Recepcion)
    End Function

    Public Shared Function Nuevo(ByVal BE As Documento_Recepcion_BE) As Boolean
        Return Documento_Recepcion_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal Codigo_Recepcion As Integer) As Documento_Recepcion_BE
        Return Documento_Recepcion_DAO.Obtener_Cabecera(Codigo_Recepcion)
    End Function
    ''' <summary>
    ''' Turns person and document data into the Codigo_Recepcion that the other functions need. What
    ''' it returns when nothing matches is decided by the DAO.
    ''' </summary>
    Public Shared Function Obtener_Codigo_Recepcion(ByVal Tipo_Persona As Integer, _
                                                ByVal IdPersona As Integer, _
                                                    ByVal Codigo_Documento As String, _
                                                        ByVal Documento As String, _
                                                            ByVal Filtro As String) As Integer
        Return Documento_Recepcion_DAO.Obtener_Codigo_Recepcion(Tipo_Persona, IdPersona, Codigo_Documento, Documento, Filtro)
    End Function
    Public Shared Function Obener_Codigo_Top(ByVal Codigo_Recepcion As Integer) As String
        Return Documento_Recepcion_DAO.Obener_Codigo_Top(Codigo_Recepcion)
    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_Recepcion_BE) As Boolean
        Return Documento_Recepcion_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Note the order: Rechaza takes the observation before IdAuditoria, while ReEnvia takes
    ''' IdAuditoria before its observation.
    ''' </summary>
    Public Shared Function Rechaza(ByVal Codigo_Recepcion As Integer, _
                                    ByVal Obs_Rechazado As String, _
                                          ByVal IdAuditoria As Integer) As Boolean
        Return Documento_Recepcion_DAO.Rechaza(Codigo_Recepcion, Obs_Rechazado, IdAuditoria)
    End Function
    Public Shared Function Anula(ByVal Codigo_Recepcion As Integer, _
                                     ByVal IdAuditoria As Integer) As Boolean
        Return Documento_Recepcion_DAO.Anula(Codigo_Recepcion, IdAuditoria)
    End Function
    ''' <summary>
    ''' Passes IdProvision and IdVoucher alongside the reception key. All four arguments are
    ''' Integer, so their order matters.
    ''' </summary>
    Public Shared Function Extorna(ByVal Codigo_Recepcion As Integer, _
                       ByVal IdAuditoria As Integer, _
                          ByVal IdProvision As Integer, _
                             ByVal IdVoucher As Integer) As Boolean
        Return Documento_Recepcion_DAO.Extorna(Codigo_Recepcion, IdAuditoria, IdProvision, IdVoucher)
    End Function
    Public Shared Function ReEnvia(ByVal Codigo_Recepcion As Integer, _
                                     ByVal IdAuditoria As Integer, _
                                           ByVal Obs_ReEnviado As String) As Boolean
        Return Documento_Recepcion_DAO.ReEnvia(Codigo_Recepcion, IdAuditoria, Obs_ReEnviado)
    End Function
End Class
