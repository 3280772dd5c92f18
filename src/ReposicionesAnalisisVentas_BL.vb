Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Read-only. The filter string reaches the data layer unchanged.
''' </summary>
Public Class ReposicionesAnalisisVentas_BL
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return ReposicionesAnalisisVentas_DAO.Listar_Todos(Filtro)
    End Function
End Class
