' Shared pass-throughs to ReposicionesLocalColor_DAO for listing by filter text, inserting,
' fetching one record by idlocal_color and updating; the Booleans from Nuevo and Actualiza come
' back from the DAO unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class ReposicionesLocalColor_BL
    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return ReposicionesLocalColor_DAO.Listar_Todos(Filtro)
    End Function
    Public Shared Function Nuevo(BE As ReposicionesLocalColor_BE) As Boolean
        Return ReposicionesLocalColor_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(idlocal_color As Integer) As ReposicionesLocalColor_BE
        Return ReposicionesLocalColor_DAO.Obtener(idlocal_color)
    End Function
    Public Shared Function Actualiza(BE As ReposicionesLocalColor_BE) As Boolean
        Return ReposicionesLocalColor_DAO.Actualiza(BE)
    End Function
End Class
