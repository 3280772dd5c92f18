' Returns the campaign table from PromocionesCampanias_DAO unchanged through a single shared call.
Imports TelviZo.DataAccess
Public Class PromocionesCampanias_BL
    Public Shared Function traerCampanias() As DataTable
        Return PromocionesCampanias_DAO.traerCampanias
    End Function
End Class
