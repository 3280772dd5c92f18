Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

''' <summary>
''' Shared pass-throughs to Mozo_DAO.
''' </summary>
Public Class Mozo_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Mozo_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Nuevo and Actualiza both return the DAO's Boolean result.
    ''' </summary>
    Public Shared Function Nuevo(BE As Mozo_BE) As Boolean
        Return Mozo_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(Codigo_Mozo As Integer) As Mozo_BE
        Return Mozo_DAO.Obtener(Codigo_Mozo)
    End Function

    ''' <summary>
    ''' Maps a Clave string to the Integer the DAO returns; nothing here checks for an empty Clave.
    ''' </summary>
    Public Shared Function Obtener_Clave(Clave As String) As Integer
        Return Mozo_DAO.Obtener_Clave(Clave)
    End Function

    Public Shared Function Actualiza(BE As Mozo_BE) As Boolean
        Return Mozo_DAO.Actualiza(BE)
    End Function

End Class
