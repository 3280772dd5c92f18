' Shared line pass-through to Familia_Linea_DAO. It covers listing, counting, create, read, update
' and delete, like FamiliaLinea_BL, but against a different DAO class and without the account,
' sequence and extra list calls.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Familia_Linea_BL

    ''' <summary>
    ''' Codigo_Linea is a String array handed to the DAO as it is.
    ''' </summary>
    Public Shared Function Listar_Todos(Codigo_Categoria As String, Codigo_Linea As String(), Flag_SC As Boolean) As DataTable
        Return Familia_Linea_DAO.Listar_Todos(Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As String, Codigo_Linea As String) As Integer
        Return Familia_Linea_DAO.Contar_Registro(Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Nuevo(BE As Familia_Linea_BE, Cod_Def As Boolean) As String
        Return Familia_Linea_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As Familia_Linea_BE
        Return Familia_Linea_DAO.Obtener(Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_Linea_BE) As Boolean
        Return Familia_Linea_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Has no As clause, so the data-layer result comes back as Object.
    ''' </summary>
    Public Shared Function Lista_CB(Codigo_Categoria As String, Flag_SC As Boolean)
        Return Familia_Linea_DAO.Lista_CB(Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String, Codigo_Linea As String) As Boolean
        Return Familia_Linea_DAO.Elimina(Codigo_Categoria, Codigo_Linea)
    End Function

End Class
