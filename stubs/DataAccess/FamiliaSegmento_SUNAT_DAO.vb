' Stand-in for the data tier: FamiliaSegmento_SUNAT_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FamiliaSegmento_SUNAT_DAO

    Public Shared Function Actualiza(BE As Familia_Categoria_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Categoria)
    End Function

    Public Shared Function ListarTodosNuevo(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Listar_Todos(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Familia_Categoria_BE, Cod_Def As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Flag_SC As Boolean) As Familia_Categoria_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Flag_SC)
    End Function
End Class
