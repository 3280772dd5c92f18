' Stand-in for the data tier: Modulo_Comercial_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Modulo_Comercial_DAO

    Public Shared Function Actualiza(BE As Modulo_Comercial_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Eliminar(idModulo As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idModulo)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Modulo_Comercial_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idModulo As Integer) As Modulo_Comercial_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idModulo)
    End Function
End Class
