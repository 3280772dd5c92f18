' Stand-in for the data tier: RabbitMQ_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class RabbitMQ_DAO

    Public Shared Function CambiarEjecucionColas(estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), estado)
    End Function

    Public Shared Function EstadoEjecucionColas() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarReenvios(IdQueue As String, Estado As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdQueue, Estado)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
