' Shared pass-through to Patronistas_DAO for listing, creating, reading by code, updating and
' filling combo lists. Every result is returned exactly as the DAO produces it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Patronistas_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Patronistas_DAO.Listar_Todos
    End Function

    Public Shared Function Nuevo(ByVal BE As Patronistas_BE) As Boolean
        Return Patronistas_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Looks records up by codigo_patronista; what comes back for an unknown code is decided by the
    ''' DAO.
    ''' </summary>
    Public Shared Function Obtener(ByVal codigo_patronista As Integer) As Patronistas_BE
        Return Patronistas_DAO.Obtener(codigo_patronista)
    End Function

    Public Shared Function Actualiza(ByVal BE As Patronistas_BE) As Boolean
        Return Patronistas_DAO.Actualiza(BE)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return Patronistas_DAO.Lista_CB
    End Function

End Class
