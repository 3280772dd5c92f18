Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

''' <summary>
''' Shared pass-throughs to Mesa_DAO, with arguments unchanged.
''' </summary>
Public Class Mesa_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Mesa_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Listar_Todos_Mesas takes a Codigo_Mozo, while Listar_Todos takes nothing.
    ''' </summary>
    Public Shared Function Listar_Todos_Mesas(Codigo_Mozo As Integer) As DataTable
        Return Mesa_DAO.Listar_Todos_Mesas(Codigo_Mozo)
    End Function

    Public Shared Function Nuevo(BE As Mesa_BE) As Boolean
        Return Mesa_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(Codigo_Mesa As Integer) As Mesa_BE
        Return Mesa_DAO.Obtener(Codigo_Mesa)
    End Function

    Public Shared Function Actualiza(BE As Mesa_BE) As Boolean
        Return Mesa_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Declared without an As clause, so it returns Object and callers cast the DAO's result
    ''' themselves.
    ''' </summary>
    Public Shared Function Lista_CB()
        Return Mesa_DAO.Lista_CB()
    End Function
End Class
