' Shared business layer for family lines within a category, forwarding each call to the same-named
' FamiliaLinea_DAO method. Most calls are keyed by the String codes Codigo_Categoria and
' Codigo_Linea. The account and sequence calls use Integer ids instead.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class FamiliaLinea_BL

    ''' <summary>
    ''' Codigo_Linea is a String array, so several line codes reach the DAO in one listing call.
    ''' </summary>
    Public Shared Function Listar_Todos(Codigo_Categoria As String, Codigo_Linea As String(), Flag_SC As Boolean) As DataTable
        Return FamiliaLinea_DAO.Listar_Todos(Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function
    Public Shared Function Contar_Registro(Codigo_Categoria As String, Codigo_Linea As String) As Integer
        Return FamiliaLinea_DAO.Contar_Registro(Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Nuevo(BE As Familia_Linea_BE, Cod_Def As Boolean) As String
        Return FamiliaLinea_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As Familia_Linea_BE
        Return FamiliaLinea_DAO.Obtener(Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_Linea_BE) As Boolean
        Return FamiliaLinea_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Lista_CB, Lista_CB2, Lista_Todas_CB and both Lista_Todas_Lineas methods have no As clause,
    ''' so they return Object and callers must cast the result.
    ''' </summary>
    Public Shared Function Lista_CB(Codigo_Categoria As String, Flag_SC As Boolean)
        Return FamiliaLinea_DAO.Lista_CB(Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Lista_CB2(Codigo_Categoria As String, Flag_SC As Boolean, Flag_Todos As Boolean)
        Return FamiliaLinea_DAO.Lista_CB2(Codigo_Categoria, Flag_SC, Flag_Todos)
    End Function

    Public Shared Function Lista_Todas_CB(Codigo_Categoria As String, Flag_SC As Boolean)
        Return FamiliaLinea_DAO.Lista_Todas_CB(Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String, Codigo_Linea As String) As Boolean
        Return FamiliaLinea_DAO.Elimina(Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function ActualizaCuentaLinea(BE As Familia_Linea_BE) As Boolean
        Return FamiliaLinea_DAO.ActualizaCuentaLinea(BE)
    End Function

    Public Shared Function traerCuentaLinea(idcategoria As Integer, idlinea As Integer) As DataTable
        Return FamiliaLinea_DAO.traerCuentaLinea(idcategoria, idlinea)
    End Function

    ''' <summary>
    ''' The sequence check is scoped to one category id.
    ''' </summary>
    Public Shared Function buscaSecuencia(idcategoria As Integer, secuencia As Integer) As Boolean
        Return FamiliaLinea_DAO.buscaSecuencia(idcategoria, secuencia)
    End Function

    ''' <summary>
    ''' Takes free text plus Flag_SC rather than a category code.
    ''' </summary>
    Public Shared Function Lista_Todas_Lineas(filtro As String, Flag_SC As Boolean)
        Return FamiliaLinea_DAO.Lista_Todas_Lineas(filtro, Flag_SC)
    End Function


    Public Shared Function Lista_Todas_Lineas2(filtro As String, Flag_SC As Boolean)
        Return FamiliaLinea_DAO.Lista_Todas_Lineas2(filtro, Flag_SC)
    End Function
End Class
