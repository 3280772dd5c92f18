' Forwards cash sale movement operations to Movimiento_Caja_Venta_DAO and returns its results
' unchanged. In Obtener and Elimina, a single movement is addressed by bank code, bank account and
' Secuencia_MovimientoCaja together. Lists are filtered by bank, account and date range.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Movimiento_Caja_Venta_BL
    Public Shared Function Listar_Todos(ByVal Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Movimiento_Caja_Venta_DAO.Listar_Todos(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function
    ''' <summary>
    ''' Nuevo and NuevoSalida share a signature and differ only in which DAO method they call.
    ''' </summary>
    Public Shared Function Nuevo(BE As Movimiento_Caja_Venta_BE) As Boolean
        Return Movimiento_Caja_Venta_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal Codigo_Banco As String, Cuenta_Banco As String, Secuencia_MovimientoCaja As Integer) As Movimiento_Caja_Venta_BE
        Return Movimiento_Caja_Venta_DAO.Obtener(Codigo_Banco, Cuenta_Banco, Secuencia_MovimientoCaja)
    End Function
    Public Shared Function Actualiza(ByVal BE As Movimiento_Caja_Venta_BE) As Boolean
        Return Movimiento_Caja_Venta_DAO.Actualiza(BE)
    End Function
    Public Shared Function Elimina(ByVal Codigo_Banco As String, Cuenta_Banco As String, Secuencia_MovimientoCaja As Integer) As Boolean
        Return Movimiento_Caja_Venta_DAO.Elimina(Codigo_Banco, Cuenta_Banco, Secuencia_MovimientoCaja)
    End Function
    Public Shared Function NuevoSalida(BE As Movimiento_Caja_Venta_BE) As Boolean
        Return Movimiento_Caja_Venta_DAO.NuevoSalida(BE)
    End Function
    ''' <summary>
    ''' Uses the same filter parameters as Listar_Todos; only the DAO method differs.
    ''' </summary>
    Public Shared Function ListarTodos_EnviarCentral(ByVal Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Movimiento_Caja_Venta_DAO.ListarTodos_EnviarCentral(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function
End Class
