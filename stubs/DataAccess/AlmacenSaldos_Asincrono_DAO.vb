' Stand-in for the data tier: AlmacenSaldos_Asincrono_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AlmacenSaldos_Asincrono_DAO

    Public Shared Function Actualiza(CODIGO_PRODUCTO As String, IDALMACEN As Integer, CANTIDAD As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO, IDALMACEN, CANTIDAD)
    End Function
End Class
