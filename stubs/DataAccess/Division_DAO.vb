' Stand-in for the data tier: Division_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Division_DAO

    Public Shared Function Actualiza(BE As Mantenimiento_BE.DivisionBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Eliminar(idDivision As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idDivision)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Mantenimiento_BE.DivisionBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idDivision As Integer) As Mantenimiento_BE.DivisionBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idDivision)
    End Function
End Class
