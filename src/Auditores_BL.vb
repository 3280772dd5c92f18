' Provides shared pass-through access to Auditores_DAO for listing, counting, creating, reading,
' updating and filling combo lists. Flag_SC is forwarded to both Listar_Todos and Obtener, so the
' same flag value should be used when reading as when listing.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Auditores_BL
    Public Shared Function Listar_Todos(ByVal Flag_SC As Boolean) As DataTable
        Return Auditores_DAO.Listar_Todos(Flag_SC)
    End Function

    Public Shared Function Contar_Registro(ByVal Auditor As Integer) As Integer
        Return Auditores_DAO.Contar_Registro(Auditor)
    End Function

    ''' <summary>
    ''' Cod_Def is passed next to the entity rather than inside it, and only Auditores_DAO.Nuevo
    ''' decides its effect.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Auditores_BE, ByVal Cod_Def As Boolean) As Boolean
        Return Auditores_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Auditor As Integer, ByVal Flag_SC As Boolean) As Auditores_BE
        Return Auditores_DAO.Obtener(Codigo_Auditor, Flag_SC)
    End Function

    Public Shared Function Actualiza(ByVal BE As Auditores_BE) As Boolean
        Return Auditores_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Takes no arguments; the DAO alone decides which rows are returned for combo-box filling.
    ''' </summary>
    Public Shared Function Lista_CB() As DataTable
        Return Auditores_DAO.Lista_CB
    End Function

End Class
