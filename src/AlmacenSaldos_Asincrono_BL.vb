' Passes a product code, warehouse id and quantity to a data-access object's update and returns
' its Boolean result.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Public Class AlmacenSaldos_Asincrono_BL
    Private BL As New AlmacenSaldos_Asincrono_DAO
    Function Actualiza(ByVal CODIGO_PRODUCTO As String, ByVal IDALMACEN As Integer, ByVal CANTIDAD As String) As Boolean
        Return BL.Actualiza(CODIGO_PRODUCTO, IDALMACEN, CANTIDAD)
    End Function
End Class
