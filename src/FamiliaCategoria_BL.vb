' Shared business layer for family categories that forwards every call to FamiliaCategoria_DAO
' with the same arguments. Reads return DataTables or a Familia_Categoria_BE. Writes return
' Boolean, except the Nuevo calls, which return the DAO's String. Flag_SC, Flag_Todos and Cod_Def
' are passed through untouched, and any meaning they have is applied in the DAO.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class FamiliaCategoria_BL

    Public Shared Function Listar_Todos(Flag_SC As Boolean) As DataTable
        Return FamiliaCategoria_DAO.Listar_Todos(Flag_SC)
    End Function
    
    ''' <summary>
    ''' Takes the same Flag_SC input as Listar_Todos but is served by the DAO's separate
    ''' ListarTodosNuevo query.
    ''' </summary>
    Public Shared Function ListarTodosNuevo(ByVal Flag_SC As Boolean) As DataTable
        Return FamiliaCategoria_DAO.ListarTodosNuevo(Flag_SC)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As String) As Integer
        Return FamiliaCategoria_DAO.Contar_Registro(Codigo_Categoria)
    End Function

    ''' <summary>
    ''' Cod_Def is forwarded as is, and the String returned is whatever FamiliaCategoria_DAO.Nuevo
    ''' yields for the entity.
    ''' </summary>
    Public Shared Function Nuevo(BE As Familia_Categoria_BE, Cod_Def As Boolean) As String
        Return FamiliaCategoria_DAO.Nuevo(BE, Cod_Def)
    End Function
    
    Public Shared Function NuevoSUNAT(BE As Familia_Categoria_BE, Cod_Def As Boolean) As String
        Return FamiliaCategoria_DAO.Nuevo(BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Flag_SC As Boolean) As Familia_Categoria_BE
        Return FamiliaCategoria_DAO.Obtener(Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_Categoria_BE) As Boolean
        Return FamiliaCategoria_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Lista_CB2 is selected by a Boolean flag, while Lista_CB and the list variants below take a
    ''' text filter.
    ''' </summary>
    Public Shared Function Lista_CB2(Flag_Todos As Boolean) As DataTable
        Return FamiliaCategoria_DAO.Lista_CB2(Flag_Todos)
    End Function

    Public Shared Function Lista_CB(filtro As String) As DataTable
        Return FamiliaCategoria_DAO.Lista_CB(filtro)
    End Function


    Public Shared Function Lista_CB_Pedidos_Suministros(filtro As String) As DataTable
        Return FamiliaCategoria_DAO.Lista_CB_Pedidos_Suministros(filtro)
    End Function

    Public Shared Function Lista_Todas_CB(filtro As String) As DataTable
        Return FamiliaCategoria_DAO.Lista_Todas_CB(filtro)
    End Function


    Public Shared Function Lista_Todas_CB2(filtro As String) As DataTable
        Return FamiliaCategoria_DAO.Lista_Todas_CB2(filtro)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String) As Boolean
        Return FamiliaCategoria_DAO.Elimina(Codigo_Categoria)
    End Function

    ''' <summary>
    ''' Writes the category's account data taken from BE. traerCuentaCategoria reads it back by
    ''' Integer id rather than by the String Codigo_Categoria.
    ''' </summary>
    Public Shared Function ActualizaCuentaCategoria(BE As Familia_Categoria_BE) As Boolean
        Return FamiliaCategoria_DAO.ActualizaCuentaCategoria(BE)
    End Function


    Public Shared Function traerCuentaCategoria(idcategoria As Integer) As DataTable
        Return FamiliaCategoria_DAO.traerCuentaCategoria(idcategoria)
    End Function

    ''' <summary>
    ''' buscaSecuencia checks an Integer sequence and buscaSecuenciaSUNAT checks a String one. Both
    ''' return the DAO's Boolean unchanged.
    ''' </summary>
    Public Shared Function buscaSecuencia(secuencia As Integer) As Boolean
        Return FamiliaCategoria_DAO.buscaSecuencia(secuencia)
    End Function

    Public Shared Function buscaSecuenciaSUNAT(secuencia As String) As Boolean
        Return FamiliaCategoria_DAO.buscaSecuenciaSUNAT(secuencia)
    End Function

End Class
