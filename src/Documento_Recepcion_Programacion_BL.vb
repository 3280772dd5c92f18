' Passes each Documento_Recepcion_Programacion call straight to the same-named shared method of
' Documento_Recepcion_Programacion_DAO and returns its result unchanged. The class has no state,
' checks or error handling of its own. Nuevo and Actualiza send a
' Documento_Recepcion_Programacion_BE together with a DataTable, while the other writes take
' Codigo_Programacion plus IdAuditoria.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Documento_Recepcion_Programacion_BL

#Region "Select"

    Public Shared Function Listar_Todos(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime, ByVal Filtro As String) As DataTable
        Return Documento_Recepcion_Programacion_DAO.Listar_Todos(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

#End Region

#Region "Insert"

    ''' <summary>
    ''' BE and TB reach the DAO in one call. The Int32 the DAO returns is passed back as is.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Recepcion_Programacion_BE, ByVal TB As DataTable) As Int32
        Return Documento_Recepcion_Programacion_DAO.Nuevo(BE, TB)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Programacion As Int32) As Documento_Recepcion_Programacion_BE
        Return Documento_Recepcion_Programacion_DAO.Obtener(Codigo_Programacion)
    End Function

    ''' <summary>
    ''' The DateTime comes from the DAO, not from the local clock.
    ''' </summary>
    Public Shared Function Obtener_Fecha() As DateTime
        Return Documento_Recepcion_Programacion_DAO.Obtener_Fecha()
    End Function

#End Region

#Region "Update"

    Public Shared Function Actualiza(ByVal BE As Documento_Recepcion_Programacion_BE, ByVal TB As DataTable) As Boolean
        Return Documento_Recepcion_Programacion_DAO.Actualiza(BE, TB)
    End Function

    ''' <summary>
    ''' Obs_Aprobado is the only extra data that Aprueba sends. Envia and Anula pass just the two
    ''' ids.
    ''' </summary>
    Public Shared Function Aprueba(ByVal Codigo_Programacion As Int32, ByVal IdAuditoria As Int32, ByVal Obs_Aprobado As String) As Boolean
        Return Documento_Recepcion_Programacion_DAO.Aprueba(Codigo_Programacion, IdAuditoria, Obs_Aprobado)
    End Function

    Public Shared Function Envia(ByVal Codigo_Programacion As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Documento_Recepcion_Programacion_DAO.Envia(Codigo_Programacion, IdAuditoria)
    End Function

    Public Shared Function Anula(ByVal Codigo_Programacion As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Documento_Recepcion_Programacion_DAO.Anula(Codigo_Programacion, IdAuditoria)
    End Function

#End Region

End Class
