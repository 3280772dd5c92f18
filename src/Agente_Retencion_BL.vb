' Business-layer facade for retention-agent records: every shared method forwards its arguments
' unchanged to the same-named Agente_Retencion_DAO method and returns its result directly.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Agente_Retencion_BL

#Region " Buscar "

    Public Shared Function Listar_Todos() As DataTable
        Return Agente_Retencion_DAO.Listar_Todos()
    End Function


    Public Shared Function Contar_Registro(ByVal RUC As String) As Integer
        Return Agente_Retencion_DAO.Contar_Registro(RUC)
    End Function

#End Region

    Public Shared Function Nuevo(ByVal BE As List(Of Agente_Retencion_BE)) As Boolean
        Return Agente_Retencion_DAO.Nuevo(BE)
    End Function

End Class
