' Stand-in for the data tier: Vendedor_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Vendedor_DAO

    Public Shared Function Actualiza(BE As Vendedor_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Vendedor_BE, Flag_SC As Boolean) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC)
    End Function

    Public Shared Function Obtener(Codigo_Vendedor As Integer) As Vendedor_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Vendedor)
    End Function

    Public Shared Function Obtener_Vendedor(Vendedor As String, Flag_SC As Boolean) As Vendedor_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Vendedor, Flag_SC)
    End Function

    Public Shared Function Obtener_Vendedor_NroDoc(Documento_Identidad As String, Flag_SC As Boolean) As Vendedor_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Documento_Identidad, Flag_SC)
    End Function
End Class
