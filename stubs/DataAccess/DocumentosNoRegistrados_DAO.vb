' Stand-in for the data tier: DocumentosNoRegistrados_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DocumentosNoRegistrados_DAO

    Public Shared Function ventasPorClienteProducto(codigo_producto As String, codigo_cliente As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, codigo_cliente)
    End Function
End Class
