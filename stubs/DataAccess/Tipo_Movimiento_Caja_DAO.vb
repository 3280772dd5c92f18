' Stand-in for the data tier: Tipo_Movimiento_Caja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Tipo_Movimiento_Caja_DAO

    Public Shared Function Actualiza(BE As Tipo_Movimiento_Caja_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Ingreso_Egreso As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Ingreso_Egreso)
    End Function

    Public Shared Function Nuevo(BE As Tipo_Movimiento_Caja_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Tipo_MovimientoCaja As String) As Tipo_Movimiento_Caja_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Tipo_MovimientoCaja)
    End Function
End Class
