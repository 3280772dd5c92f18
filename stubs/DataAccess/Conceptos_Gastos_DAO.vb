' Stand-in for the data tier: Conceptos_Gastos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Conceptos_Gastos_DAO

    Public Shared Function Actualiza(BE As Conceptos_Gastos_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(idConcepto As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idConcepto)
    End Function

    Public Shared Function Eliminar(idConcepto As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idConcepto)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Conceptos_Gastos_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idConcepto As Integer) As Conceptos_Gastos_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idConcepto)
    End Function
End Class
