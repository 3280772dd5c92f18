' Diseno_BL forwards design listing, counting, creation, reading, updating and combo-box requests
' to Diseno_DAO, one call per method.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Diseno_BL

    Public Shared Function Listar_Todos() As DataTable

        Return Diseno_DAO.Listar_Todos()

    End Function

    ''' <summary>
    ''' Nuevo in this class does no duplicate check of its own. This count is the only way offered
    ''' here to see whether a Codigo_Diseno already has rows.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Diseno As String) As Integer

        Return Diseno_DAO.Contar_Registro(Codigo_Diseno)

    End Function

    Public Shared Function Nuevo(ByVal BE As Diseno_BE) As Boolean

        Return Diseno_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(ByVal Codigo_Diseno As String) As Diseno_BE

        Return Diseno_DAO.Obtener(Codigo_Diseno)

    End Function

    Public Shared Function Actualiza(ByVal BE As Diseno_BE) As Boolean

        Return Diseno_DAO.Actualiza(BE)

    End Function

    Public Shared Function Lista_CB() As Object

        Return Diseno_DAO.Lista_CB()

    End Function


End Class
