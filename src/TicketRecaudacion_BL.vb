' Unlike the other BL classes here, this one is instance-based: each TicketRecaudacion_BL creates
' its own TicketRecaudacion_DAO and forwards every call to it, so callers must construct the class
' before use.
Imports TelviZo.BusinessEntities

Public Class TicketRecaudacion_BL

    ''' <summary>
    ''' Created once per BL instance and shared by all of that instance's methods; it is named with
    ''' its full DataAccess prefix because only BusinessEntities is imported.
    ''' </summary>
    Dim DAO As New DataAccess.TicketRecaudacion_DAO
    Public Function nuevo(BE As TicketRecaudacion_BE) As Integer
        Return DAO.nuevo(BE)
    End Function

    Public Function TraerTodosCabeceraBasico(todos As Boolean, Optional filtro As String = "") As DataTable

        Return DAO.TraerTodosCabeceraBasico(todos, filtro)
    End Function

    Public Function TraerTodosDetalleVenta(idticket As Integer) As DataTable
        Return DAO.TraerTodosDetalleVenta(idticket)
    End Function

    ''' <summary>
    ''' Records nro_trx, nro_caja and idtransaccion against one ticket and returns the DAO's Integer
    ''' result.
    ''' </summary>
    Public Function actualizar(idticket As Integer, nro_trx As Integer, nro_caja As Integer, idtransaccion As Integer) As Integer
        Return DAO.actualizar(idticket, nro_trx, nro_caja, idtransaccion)
    End Function
    Public Function nuevoReversa(BE As TicketRecaudacion_BE) As Integer
        Return DAO.nuevoReversa(BE)
    End Function

    Public Function TraerPersonaFacturacion(idpersona As Integer) As DataTable
        Return DAO.TraerPersonaFacturacion(idpersona)
    End Function
End Class
