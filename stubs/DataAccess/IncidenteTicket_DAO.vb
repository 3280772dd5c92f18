' Stand-in for the data tier: IncidenteTicket_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class IncidenteTicket_DAO

    Public Shared Function Actualiza(BE As IncidenteTicket_BE, TBGastos As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBGastos)
    End Function

    Public Shared Function Anula(ticket As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), ticket, idAuditoria)
    End Function

    Public Shared Function Eliminar(ticket As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), ticket)
    End Function

    Public Shared Function Listar_IncidenteTicket(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function Listar_IncidenteTicket_POS(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function Listar_Localizacion() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function NroIncidencia(idSucursal As Integer) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idSucursal)
    End Function

    Public Shared Function Nuevo(be As IncidenteTicket_BE, TBGastos As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be, TBGastos)
    End Function

    Public Shared Function Obtener(ticket As Integer) As IncidenteTicket_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), ticket)
    End Function

    Public Shared Function ObtenerGastosPorTicket(ticket As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), ticket)
    End Function
End Class
