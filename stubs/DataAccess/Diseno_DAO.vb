' Stand-in for the data tier: Diseno_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Diseno_DAO

    Public Shared Function Actualiza(BE As Diseno_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Diseno As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Diseno)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Diseno_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Diseno As String) As Diseno_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Diseno)
    End Function
End Class
