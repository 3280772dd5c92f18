' Delegates Colecciones operations to Colecciones_DAO through stateless shared functions that use
' the same argument shapes as the Auditores layer. Flag_SC travels unchanged into both the listing
' and the single-record read, and Nuevo carries a Cod_Def flag next to the entity.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Colecciones_BL

    Public Shared Function Listar_Todos(ByVal Flag_SC As Boolean) As DataTable
        Return Colecciones_DAO.Listar_Todos(Flag_SC)
    End Function

    Public Shared Function Contar_Registro(ByVal coleccion As Integer) As Integer
        Return Colecciones_DAO.Contar_Registro(coleccion)
    End Function

    ''' <summary>
    ''' Whatever Cod_Def means, this layer leaves it to Colecciones_DAO.Nuevo.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Colecciones_BE, ByVal Cod_Def As Boolean) As Boolean
        Return Colecciones_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(ByVal idcoleccion As Integer, ByVal Flag_SC As Boolean) As Colecciones_BE
        Return Colecciones_DAO.Obtener(idcoleccion, Flag_SC)
    End Function

    Public Shared Function Actualiza(ByVal BE As Colecciones_BE) As Boolean
        Return Colecciones_DAO.Actualiza(BE)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return Colecciones_DAO.Lista_CB
    End Function

End Class
