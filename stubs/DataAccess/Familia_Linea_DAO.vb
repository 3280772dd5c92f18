' Stand-in for the data tier: Familia_Linea_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Familia_Linea_DAO

    Public Shared Function Actualiza(BE As Familia_Linea_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As String, Codigo_Linea As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String, Codigo_Linea As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Listar_Todos(Codigo_Categoria As String, Codigo_Linea As String(), Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Lista_CB(Codigo_Categoria As String, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Nuevo(BE As Familia_Linea_BE, Cod_Def As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As Familia_Linea_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function
End Class
