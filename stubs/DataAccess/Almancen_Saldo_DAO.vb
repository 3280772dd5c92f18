' Stand-in for the data tier: Almancen_Saldo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Almancen_Saldo_DAO

    Public Shared Function Obtener_Stock_Fecha(Codigo_Producto As String, IdAlmacen As Integer) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto, IdAlmacen)
    End Function
End Class
