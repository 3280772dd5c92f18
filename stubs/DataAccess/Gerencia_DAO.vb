' Stand-in for the data tier: Gerencia_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Gerencia_DAO

    Public Shared Function Actualiza(BE As Mantenimiento_BE.GerenciaBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Eliminar(idGerencia As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idGerencia)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Mantenimiento_BE.GerenciaBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idGerencia As Integer) As Mantenimiento_BE.GerenciaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idGerencia)
    End Function
End Class
