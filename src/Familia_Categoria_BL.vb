' Shared category pass-through to Familia_Categoria_DAO, a separate DAO class from the one
' FamiliaCategoria_BL uses. Every method forwards its arguments and returns the DAO result as is.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Familia_Categoria_BL

    Public Shared Function Listar_Todos(Flag_SC As Boolean) As DataTable
        Return Familia_Categoria_DAO.Listar_Todos(Flag_SC)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As String) As Integer
        Return Familia_Categoria_DAO.Contar_Registro(Codigo_Categoria)
    End Function

    Public Shared Function Nuevo(BE As Familia_Categoria_BE, Cod_Def As Boolean) As String
        Return Familia_Categoria_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Flag_SC As Boolean) As Familia_Categoria_BE
        Return Familia_Categoria_DAO.Obtener(Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_Categoria_BE) As Boolean
        Return Familia_Categoria_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Takes both Flag_Todos and Flag_SC, whereas FamiliaCategoria_BL.Lista_CB2 takes only
    ''' Flag_Todos.
    ''' </summary>
    Public Shared Function Lista_CB(Flag_Todos As Boolean, Flag_SC As Boolean) As DataTable
        Return Familia_Categoria_DAO.Lista_CB(Flag_Todos, Flag_SC)
    End Function

    ''' <summary>
    ''' Takes no parameters and returns the DAO's Lista_Categorias_CB table.
    ''' </summary>
    Public Shared Function Lista_Cateogiras_CB() As DataTable
        Return Familia_Categoria_DAO.Lista_Categorias_CB()
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String) As Boolean
        Return Familia_Categoria_DAO.Elimina(Codigo_Categoria)
    End Function

End Class
