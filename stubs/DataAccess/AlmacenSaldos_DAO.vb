' Stand-in for the data tier: AlmacenSaldos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AlmacenSaldos_DAO

    Public Shared Function ActualizarProductoSaldo(CODIGO_PRODUCTO As String, STOCK_FECHA As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO, STOCK_FECHA)
    End Function

    Public Shared Function TraerProductoSaldo(CODIGO_PRODUCTO As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO)
    End Function

    Public Shared Function TraerStockOnline(CODIGO_PRODUCTO As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO)
    End Function
End Class
