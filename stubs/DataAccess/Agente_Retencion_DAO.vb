' Stand-in for the data tier: Agente_Retencion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Agente_Retencion_DAO

    Public Shared Function Contar_Registro(RUC As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), RUC)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As List(Of Agente_Retencion_BE)) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
