' Shared business layer for sub-lines under a category and line, forwarding each call unchanged to
' FamiliaSubLinea_DAO. Most methods take String codes, while Contar_Registro and the account and
' sequence calls use Integers.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class FamiliaSubLinea_BL

    Public Shared Function Listar_Todos(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As DataTable
        Return FamiliaSubLinea_DAO.Listar_Todos(Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function
    ''' <summary>
    ''' Unlike Listar_Todos, Obtener and Elimina, this takes the three codes as Integer, so callers
    ''' holding String codes must convert them first.
    ''' </summary>
    Public Shared Function Contar_Registro(Codigo_Categoria As Integer, Codigo_Linea As Integer, Codigo_SubLinea As Integer) As Integer
        Return FamiliaSubLinea_DAO.Contar_Registro(Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

    Public Shared Function Nuevo(BE As Familia_SubLinea_BE, Cod_Def As Boolean) As String
        Return FamiliaSubLinea_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String, Flag_SC As Boolean) As Familia_SubLinea_BE
        Return FamiliaSubLinea_DAO.Obtener(Codigo_Categoria, Codigo_Linea, Codigo_SubLinea, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_SubLinea_BE) As Boolean
        Return FamiliaSubLinea_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Has no As clause, so the DAO's result is returned as Object.
    ''' </summary>
    Public Shared Function Lista_CB(Codigo_Categoria As String, Codigo_Linea As String)
        Return FamiliaSubLinea_DAO.Lista_CB(Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String) As Boolean
        Return FamiliaSubLinea_DAO.Elimina(Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

    Public Shared Function ActualizaCuentaSubLinea(BE As Familia_SubLinea_BE) As Boolean
        Return FamiliaSubLinea_DAO.ActualizaCuentaSubLinea(BE)
    End Function


    Public Shared Function traerCuentaSublinea(idcategoria As Integer, idlinea As Integer, idsublinea As Integer) As DataTable
        Return FamiliaSubLinea_DAO.traerCuentaSublinea(idcategoria, idlinea, idsublinea)
    End Function


    ''' <summary>
    ''' The sequence check is scoped to one category and line id.
    ''' </summary>
    Public Shared Function buscaSecuencia(idcategoria As Integer, idlinea As Integer, secuencia As Integer) As Boolean
        Return FamiliaSubLinea_DAO.buscaSecuencia(idcategoria, idlinea, secuencia)
    End Function

End Class
