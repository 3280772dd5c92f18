' Shared pass-through methods over LugarEntrega_DAO for creating, deleting, updating and reading
' delivery places.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class LugarEntrega_BL
    Public Shared Function nuevo(ByVal be As LugarEntrega_BE) As Boolean
        Return LugarEntrega_DAO.nuevo(be)
    End Function

    Public Shared Function eliminar(ByVal idLugarEntrega As Integer) As Boolean
        Return LugarEntrega_DAO.eliminar(idLugarEntrega)
    End Function

    ''' <summary>
    ''' No return type is declared, so this returns Object holding whatever the DAO returns.
    ''' </summary>
    Public Shared Function actualiza(be As LugarEntrega_BE)
        Return LugarEntrega_DAO.actualiza(be)
    End Function

    ''' <summary>
    ''' idLugarEntrega has no declared type, so it is an Object and is passed to the DAO as
    ''' received.
    ''' </summary>
    Public Shared Function traerLugarEntregaID(idLugarEntrega) As LugarEntrega_BE
        Return LugarEntrega_DAO.traerLugarEntregaID(idLugarEntrega)
    End Function

    Public Shared Function traerLugaresEntrega() As DataTable
        Return LugarEntrega_DAO.traerLugaresEntrega
    End Function

End Class
