' Stand-in for the data tier: FamiliaLinea_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FamiliaLinea_DAO

    Public Shared Function Actualiza(BE As Familia_Linea_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaCuentaLinea(BE As Familia_Linea_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function buscaSecuencia(idcategoria As Integer, secuencia As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, secuencia)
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

    Public Shared Function Lista_CB2(Codigo_Categoria As String, Flag_SC As Boolean, Flag_Todos As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Flag_SC, Flag_Todos)
    End Function

    Public Shared Function Lista_Todas_CB(Codigo_Categoria As String, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Flag_SC)
    End Function

    Public Shared Function Lista_Todas_Lineas(filtro As String, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro, Flag_SC)
    End Function

    Public Shared Function Lista_Todas_Lineas2(filtro As String, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro, Flag_SC)
    End Function

    Public Shared Function Nuevo(BE As Familia_Linea_BE, Cod_Def As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As Familia_Linea_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function traerCuentaLinea(idcategoria As Integer, idlinea As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea)
    End Function
End Class
