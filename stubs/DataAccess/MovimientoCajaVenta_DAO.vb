' Stand-in for the data tier: MovimientoCajaVenta_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class MovimientoCajaVenta_DAO

    Public Shared Function Actualiza(BE As MovimientoCajaVenta_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Elimina(Codigo_Banco As String, Cuenta_Banco As String, Secuencia_MovimientoCaja As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia_MovimientoCaja)
    End Function

    Public Shared Function Listar_Todos(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Nuevo(BE As MovimientoCajaVenta_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Secuencia_MovimientoCaja As Integer) As MovimientoCajaVenta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia_MovimientoCaja)
    End Function
End Class
