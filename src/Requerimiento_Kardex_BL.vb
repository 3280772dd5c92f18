' Drives requirement records through their lifecycle via shared pass-throughs to
' Requerimiento_Kardex_DAO. A requirement is listed by date range and filter, read as a header
' plus detail rows, and created or updated. It then moves through approval, reception, rejection,
' annulment, reversal, resending, return and closing. Each of those steps takes the requirement id
' and an audit id, and several also take a free-text observation. Create, update and approval each
' have an overload with an IsReqTela flag.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Requerimiento_Kardex_BL

#Region "Transaccional"

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable

        Dim dt = Requerimiento_Kardex_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)

        Return dt

    End Function

    Public Shared Function Listar_Todos_Detalles(IdRequerimiento As Integer) As DataTable

        Dim dt = Requerimiento_Kardex_DAO.Listar_Todos_Detalles(IdRequerimiento)

        Return dt

    End Function

    ''' <summary>
    ''' This overload calls the DAO's one-argument Nuevo rather than passing a flag; the unflagged
    ''' Actualiza does the same.
    ''' </summary>
    Public Shared Function Nuevo(BE As Requerimiento_Kardex_BE) As Integer

        Dim IdRegistro As Integer = Requerimiento_Kardex_DAO.Nuevo(BE)

        Return IdRegistro

    End Function

    Public Shared Function Obtener_Cabecera(IdRequerimiento As Integer) As Requerimiento_Kardex_BE
        Dim BE As Requerimiento_Kardex_BE = Requerimiento_Kardex_DAO.Obtener_Cabecera(IdRequerimiento)
        Return BE
    End Function

    Public Shared Function Obtener_Fecha() As Date
        Return Requerimiento_Kardex_DAO.Obtener_Fecha()
    End Function


    Public Shared Function Actualiza(BE As Requerimiento_Kardex_BE) As Boolean
        Return Requerimiento_Kardex_DAO.Actualiza(BE)
    End Function

    Public Shared Function Aprueba(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_Aprobado As String, IsReqTela As Boolean) As Boolean
        Return Requerimiento_Kardex_DAO.Aprueba(IdRequerimiento, IdAuditoria, Obs_Aprobado, IsReqTela)
    End Function
    ''' <summary>
    ''' Shorter overload that forwards with IsReqTela set to False.
    ''' </summary>
    Public Shared Function Aprueba(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_Aprobado As String) As Boolean
        Return Requerimiento_Kardex_DAO.Aprueba(IdRequerimiento, IdAuditoria, Obs_Aprobado, False)
    End Function

    Public Shared Function Recepciona(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_Recepcionado As String) As Boolean
        Return Requerimiento_Kardex_DAO.Recepciona(IdRequerimiento, IdAuditoria, Obs_Recepcionado)
    End Function

    ''' <summary>
    ''' The observation comes before the audit id here, unlike in Aprueba, Recepciona and ReEnvia,
    ''' so check argument order at call sites.
    ''' </summary>
    Public Shared Function Rechaza(IdRequerimiento As Integer, Obs_Rechazado As String, IdAuditoria As Integer) As Boolean
        Return Requerimiento_Kardex_DAO.Rechaza(IdRequerimiento, Obs_Rechazado, IdAuditoria)
    End Function


    Public Shared Function Anula(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return Requerimiento_Kardex_DAO.Anula(IdRequerimiento, IdAuditoria)
    End Function

    Public Shared Function Extorna(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return Requerimiento_Kardex_DAO.Extorna(IdRequerimiento, IdAuditoria)
    End Function

    Public Shared Function ReEnvia(IdRequerimiento As Integer, IdAuditoria As Integer, Obs_ReEnviado As String) As Boolean
        Return Requerimiento_Kardex_DAO.ReEnvia(IdRequerimiento, IdAuditoria, Obs_ReEnviado)
    End Function
    Public Shared Function Retornar(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return Requerimiento_Kardex_DAO.Retornar(IdRequerimiento, IdAuditoria)
    End Function
    Public Shared Function Cerrar(IdRequerimiento As Integer, IdAuditoria As Integer) As Boolean
        Return Requerimiento_Kardex_DAO.Cerrar(IdRequerimiento, IdAuditoria)
    End Function
#End Region

    ''' <summary>
    ''' The flagged overloads of Actualiza and Nuevo sit outside the Transaccional region and
    ''' forward IsReqTela to the matching DAO overloads.
    ''' </summary>
    Public Shared Function Actualiza(BE As Requerimiento_Kardex_BE, IsReqTela As Boolean) As Boolean
        Return Requerimiento_Kardex_DAO.Actualiza(BE, IsReqTela)
    End Function

    Public Shared Function Nuevo(BE As Requerimiento_Kardex_BE, IsReqTela As Boolean) As Integer

        Dim IdRegistro As Integer = Requerimiento_Kardex_DAO.Nuevo(BE, IsReqTela)

        Return IdRegistro

    End Function


End Class
