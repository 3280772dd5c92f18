' Stand-in for the data tier: Rango_Horas_Venta_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rango_Horas_Venta_DAO

    Public Shared Function Actualiza(BE As Rango_Horas_Venta_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Elimina(Rango As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Rango)
    End Function

    Public Shared Function ListarTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Rango_Horas_Venta_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obetener(Rango As Integer) As Rango_Horas_Venta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Rango)
    End Function
End Class
