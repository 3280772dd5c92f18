' Forwards queue listing, the queue-run state and its change, and resend listing to RabbitMQ_DAO
' without added logic.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class RabbitMQ_BL

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return RabbitMQ_DAO.Listar_Todos(filtro)
    End Function

    ''' <summary>
    ''' The run state is read back as a Boolean, but CambiarEjecucionColas takes the new state as a
    ''' string.
    ''' </summary>
    Public Shared Function EstadoEjecucionColas() As boolean
        Return RabbitMQ_DAO.EstadoEjecucionColas()
    End Function

    Public Shared Function CambiarEjecucionColas(estado as string) As boolean
        Return RabbitMQ_DAO.CambiarEjecucionColas(estado)
    End Function

    Public Shared Function ListarReenvios(IdQueue As String, Estado As String) As DataTable
        Return RabbitMQ_DAO.ListarReenvios(IdQueue, Estado)
    End Function

End Class
