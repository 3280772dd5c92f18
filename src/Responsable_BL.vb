' Forwards to Fase_Responsable_DAO and works with Fase_Responsable_BE, even though the class is
' named Responsable_BL. Listing, creating, reading, updating and combo filling are all shared and
' stateless.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Responsable_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Fase_Responsable_DAO.Listar_Todos
    End Function

    Public Shared Function Nuevo(ByVal BE As Fase_Responsable_BE) As Boolean
        Return Fase_Responsable_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Looks records up by idresponsable; the DAO decides what an unknown id yields.
    ''' </summary>
    Public Shared Function Obtener(ByVal idresponsable As Integer) As Fase_Responsable_BE
        Return Fase_Responsable_DAO.Obtener(idresponsable)
    End Function

    Public Shared Function actualiza(ByVal BE As Fase_Responsable_BE) As Boolean
        Return Fase_Responsable_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Calls Listar_CB with no argument, unlike Fases_BL.Listar_CB, which needs an order value.
    ''' </summary>
    Public Shared Function Listar_CB() As DataTable
        Return Fase_Responsable_DAO.Listar_CB
    End Function

End Class
