' Shared pass-throughs to ReposicionesPlantillaCurvas_DAO for listing by filter text, inserting,
' fetching one record by idcurva and updating, with each DAO result returned unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class ReposicionesPlantillaCurvas_BL
    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return ReposicionesPlantillaCurvas_DAO.Listar_Todos(Filtro)
    End Function
    Public Shared Function Nuevo(BE As ReposicionesPlantillaCurvas_BE) As Boolean
        Return ReposicionesPlantillaCurvas_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(idcurva As Integer) As ReposicionesPlantillaCurvas_BE
        Return ReposicionesPlantillaCurvas_DAO.Obtener(idcurva)
    End Function
    Public Shared Function Actualiza(BE As ReposicionesPlantillaCurvas_BE) As Boolean
        Return ReposicionesPlantillaCurvas_DAO.Actualiza(BE)
    End Function
End Class
