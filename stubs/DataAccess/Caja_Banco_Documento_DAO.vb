' Stand-in for the data tier: Caja_Banco_Documento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Caja_Banco_Documento_DAO

    Public Shared Function Actualiza(BE As Caja_Banco_Documento_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(BE As Caja_Banco_Documento_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Desactivar(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Documento As String, Codigo_Serie As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Codigo_Documento, Codigo_Serie)
    End Function

    Public Shared Function Listar_Todos(Codigo_Banco As String, Cuenta_Banco As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco)
    End Function

    Public Shared Function Nuevo(BE As Caja_Banco_Documento_BE) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Documento As String, Codigo_Serie As String) As Caja_Banco_Documento_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Codigo_Documento, Codigo_Serie)
    End Function
End Class
