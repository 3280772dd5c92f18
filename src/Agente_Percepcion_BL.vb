' Business-layer facade for perception-agent records: each shared method hands its arguments
' unchanged to the matching Agente_Percepcion_DAO method and returns that result, with no checks
' of its own.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Agente_Percepcion_BL

#Region " Buscar "

    Public Shared Function Listar_Todos() As DataTable
        Return Agente_Percepcion_DAO.Listar_Todos()
    End Function


    Public Shared Function Contar_Registro(ByVal RUC As String) As Integer
        Return Agente_Percepcion_DAO.Contar_Registro(RUC)
    End Function

#End Region

    Public Shared Function Nuevo(ByVal BE As List(Of Agente_Percepcion_BE)) As Boolean
        Return Agente_Percepcion_DAO.Nuevo(BE)
    End Function

End Class
