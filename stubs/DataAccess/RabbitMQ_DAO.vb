' Stand-in for the data tier: RabbitMQ_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class RabbitMQ_DAO

    ''' <summary>The run state is one setting: the state set last is the one in force.</summary>
    Public Shared Function CambiarEjecucionColas(estado As String) As Boolean
        BaseDatos.Tabla("EjecucionColas").Rows.Clear()
        Return BaseDatos.AgregarFila("EjecucionColas", "estado", estado) > 0
    End Function

    ''' <summary>True while the state last set is "S", "1" or "True".</summary>
    Public Shared Function EstadoEjecucionColas() As Boolean
        Return BaseDatos.Tabla("EjecucionColas").Rows.Cast(Of DataRow).Any(Function(f) {"S", "1", "TRUE"}.Contains(f("estado").ToString().ToUpper()))
    End Function

    Public Shared Function ListarReenvios(IdQueue As String, Estado As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdQueue, Estado)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
