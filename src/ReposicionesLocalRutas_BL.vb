' Shared wrappers over ReposicionesLocalRutas_DAO: CargarRutas reads route rows for a filter, and
' ActualizaLocalRutas sends a route DataTable to the DAO. Both return the DAO's result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ReposicionesLocalRutas_BL
    Public Shared Function ActualizaLocalRutas(ByVal dtRutas As DataTable) As Boolean
        Return ReposicionesLocalRutas_DAO.ActualizaLocalRutas(dtRutas)
    End Function
    Public Shared Function CargarRutas(ByVal Filtro As String) As DataTable
        Return ReposicionesLocalRutas_DAO.CargarRutas(
        Filtro)
    End Function
End Class
