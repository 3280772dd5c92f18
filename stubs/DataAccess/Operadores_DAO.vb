' Stand-in for the data tier: Operadores_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Operadores_DAO

    Public Shared Function Actualiza(BE As Operadores_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(idZona As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idZona)
    End Function

    Public Shared Function Eliminar(idZona As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idZona)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Operadores_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idZona As Integer) As Operadores_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idZona)
    End Function
End Class
