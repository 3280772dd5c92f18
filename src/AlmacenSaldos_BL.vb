' Shared pass-through methods that hand product codes and stock values to the data-access layer
' unchanged and return its results.
Imports TelviZo.DataAccess
Public Class AlmacenSaldos_BL

#Region "METODOS"


    ''' <summary>
    ''' Does no work of its own; the success flag comes entirely from the data-access call.
    ''' </summary>
    Public Shared Function ActualizarProductoSaldo(CODIGO_PRODUCTO As String, STOCK_FECHA As Integer) As Boolean
        Return AlmacenSaldos_DAO.ActualizarProductoSaldo(CODIGO_PRODUCTO, STOCK_FECHA)
    End Function


    Public Shared Function TraerProductoSaldo(CODIGO_PRODUCTO As String) As DataTable
        Return AlmacenSaldos_DAO.TraerProductoSaldo(CODIGO_PRODUCTO)
    End Function

    Public Shared Function TraerStockOnline(CODIGO_PRODUCTO As String) As DataTable
        Return AlmacenSaldos_DAO.TraerStockOnline(CODIGO_PRODUCTO)
    End Function
#End Region

End Class
