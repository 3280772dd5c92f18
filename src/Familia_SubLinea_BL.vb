' Shared sub-line pass-through to Familia_SubLinea_DAO, where every key is given as a String code
' for category, line and sub-line.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Familia_SubLinea_BL

    Public Shared Function Listar_Todos(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As DataTable
        Return Familia_SubLinea_DAO.Listar_Todos(Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    ''' <summary>
    ''' Unlike FamiliaSubLinea_BL.Contar_Registro, the three codes are Strings here.
    ''' </summary>
    Public Shared Function Contar_Registro(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String) As Integer
        Return Familia_SubLinea_DAO.Contar_Registro(Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

    Public Shared Function Nuevo(BE As Familia_SubLinea_BE, Cod_Def As Boolean) As String
        Return Familia_SubLinea_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String, Flag_SC As Boolean) As Familia_SubLinea_BE
        Return Familia_SubLinea_DAO.Obtener(Codigo_Categoria, Codigo_Linea, Codigo_SubLinea, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_SubLinea_BE) As Boolean
        Return Familia_SubLinea_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Has no As clause, so Object is returned and callers must cast it.
    ''' </summary>
    Public Shared Function Lista_CB(Codigo_Categoria As String, Codigo_Linea As String)
        Return Familia_SubLinea_DAO.Lista_CB(Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String) As Boolean
        Return Familia_SubLinea_DAO.Elimina(Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

End Class
