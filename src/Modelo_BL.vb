' Modelo_BL forwards model listing, creation, reading, updating and combo-box requests to
' Modelo_DAO with no checks.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Modelo_BL

    Public Shared Function Listar_Todos() As DataTable

        Return Modelo_DAO.Listar_Todos()

    End Function

    Public Shared Function Nuevo(ByVal BE As Modelo_BE) As Boolean

        Return Modelo_DAO.Nuevo(BE)

    End Function

    ''' <summary>
    ''' Models are keyed by an Integer Codigo_Modelo here, while several sibling classes use string
    ''' codes.
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Modelo As Integer) As Modelo_BE

        Return Modelo_DAO.Obtener(Codigo_Modelo)

    End Function

    Public Shared Function Actualiza(ByVal BE As Modelo_BE) As Boolean

        Return Modelo_DAO.Actualiza(BE)

    End Function

    Public Shared Function Lista_CB() As Object

        Return Modelo_DAO.Lista_CB()

    End Function

End Class
