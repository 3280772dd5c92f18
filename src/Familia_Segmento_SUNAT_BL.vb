' Shared pass-through for SUNAT segments to FamiliaSegmento_SUNAT_DAO. Create, read and update
' work on Familia_Categoria_BE entities, and the key parameter keeps the name Codigo_Categoria.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Familia_Segmento_SUNAT_BL

    Public Shared Function Listar_Todos(Flag_SC As Boolean) As DataTable
        Return FamiliaSegmento_SUNAT_DAO.Listar_Todos(Flag_SC)
    End Function

    Public Shared Function ListarTodosNuevo(Flag_SC As Boolean) As DataTable
        Return FamiliaSegmento_SUNAT_DAO.ListarTodosNuevo(Flag_SC)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As String) As Integer
        Return FamiliaSegmento_SUNAT_DAO.Contar_Registro(Codigo_Categoria)
    End Function

    Public Shared Function Nuevo(BE As Familia_Categoria_BE, Cod_Def As Boolean) As String
        Return FamiliaSegmento_SUNAT_DAO.Nuevo(BE, Cod_Def)
    End Function


    Public Shared Function Obtener(Codigo_Categoria As String, Flag_SC As Boolean) As Familia_Categoria_BE
        Return FamiliaSegmento_SUNAT_DAO.Obtener(Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Familia_Categoria_BE) As Boolean
        Return FamiliaSegmento_SUNAT_DAO.Actualiza(BE)
    End Function


    ''' <summary>
    ''' Parameterless list of segments. Familia_Familia_SUNAT_BL.Lista_CB then takes an
    ''' IdSegmento_SUNAT to list the next level.
    ''' </summary>
    Public Shared Function Lista_CB() As DataTable
        Return FamiliaSegmento_SUNAT_DAO.Lista_CB()
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String) As Boolean
        Return FamiliaSegmento_SUNAT_DAO.Elimina(Codigo_Categoria)
    End Function

End Class
