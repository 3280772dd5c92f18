' Stand-in for the data tier: TicketRecaudacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class TicketRecaudacion_DAO

    Public Shared Function actualizar(idticket As Integer, nro_trx As Integer, nro_caja As Integer, idtransaccion As Integer) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idticket, nro_trx, nro_caja, idtransaccion)
    End Function

    Public Shared Function nuevo(BE As TicketRecaudacion_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoReversa(BE As TicketRecaudacion_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function TraerPersonaFacturacion(idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function TraerTodosCabeceraBasico(todos As Boolean, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), todos, filtro)
    End Function

    Public Shared Function TraerTodosDetalleVenta(idticket As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idticket)
    End Function
End Class
