' Stand-in for the data tier: FamiliaSubLinea_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FamiliaSubLinea_DAO

    Public Shared Function Actualiza(BE As Familia_SubLinea_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaCuentaSubLinea(BE As Familia_SubLinea_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function buscaSecuencia(idcategoria As Integer, idlinea As Integer, secuencia As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, secuencia)
    End Function

    Public Shared Function Contar_Registro(Codigo_Categoria As Integer, Codigo_Linea As Integer, Codigo_SubLinea As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

    Public Shared Function Elimina(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Codigo_SubLinea)
    End Function

    Public Shared Function Listar_Todos(Codigo_Categoria As String, Codigo_Linea As String, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Lista_CB(Codigo_Categoria As String, Codigo_Linea As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea)
    End Function

    Public Shared Function Nuevo(BE As Familia_SubLinea_BE, Cod_Def As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Categoria As String, Codigo_Linea As String, Codigo_SubLinea As String, Flag_SC As Boolean) As Familia_SubLinea_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Categoria, Codigo_Linea, Codigo_SubLinea, Flag_SC)
    End Function

    Public Shared Function traerCuentaSublinea(idcategoria As Integer, idlinea As Integer, idsublinea As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea)
    End Function
End Class
