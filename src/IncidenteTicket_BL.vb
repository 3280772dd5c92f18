' Shared, stateless pass-through to IncidenteTicket_DAO. Every method hands its arguments to the
' same-named DAO function and returns its result unchanged. Listing, creating, reading, updating,
' deleting and voiding tickets therefore behave exactly as the data layer does, with no checks
' made here.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class IncidenteTicket_BL

    Public Shared Function Listar_IncidenteTicket(desde As Date, hasta As Date) As DataTable
        Return IncidenteTicket_DAO.Listar_IncidenteTicket(desde, hasta)
    End Function

    Public Shared Function Listar_IncidenteTicket_POS(desde As Date, hasta As Date) As DataTable
        Return IncidenteTicket_DAO.Listar_IncidenteTicket_POS(desde, hasta)
    End Function


    ''' <summary>
    ''' The ticket entity and its gastos table go to the DAO together in one call, so callers must
    ''' build both before saving; Actualiza uses the same pairing.
    ''' </summary>
    Public Shared Function Nuevo(ByVal be As IncidenteTicket_BE, TBGastos As DataTable) As Boolean
        Return IncidenteTicket_DAO.Nuevo(be, TBGastos)
    End Function


    Public Shared Function Obtener(ticket As Integer) As IncidenteTicket_BE
        Return IncidenteTicket_DAO.Obtener(ticket)
    End Function

    Public Shared Function Actualiza(ByVal BE As IncidenteTicket_BE, TBGastos As DataTable) As Boolean
        Return IncidenteTicket_DAO.Actualiza(BE, TBGastos)
    End Function

    ''' <summary>
    ''' Declared As Object, so whatever the DAO returns reaches the caller untyped and must be cast
    ''' there.
    ''' </summary>
    Public Shared Function Eliminar(ByVal ticket As Integer) As Object
        Return IncidenteTicket_DAO.Eliminar(ticket)
    End Function

    Public Shared Function Anula(ByVal ticket As Integer, ByVal idAuditoria As Integer) As Boolean
        Return IncidenteTicket_DAO.Anula(ticket, idAuditoria)
    End Function

    Public Shared Function Listar_Localizacion() As DataTable
        Return IncidenteTicket_DAO.Listar_Localizacion()
    End Function

    ''' <summary>
    ''' CInt converts the Object before the DAO is called. Nothing gives 0, the string "7" gives 7,
    ''' and 2.5 rounds to even, giving 2. Text such as "abc" throws InvalidCastException before the
    ''' DAO is reached.
    ''' </summary>
    Public Shared Function NroIncidencia(ByVal idSucursal As Object) As Integer
        Return IncidenteTicket_DAO.NroIncidencia(CInt(idSucursal))
    End Function

    Public Shared Function ObtenerGastosPorTicket(ticket As Integer) As DataTable
        Return IncidenteTicket_DAO.ObtenerGastosPorTicket(ticket)
    End Function

End Class
