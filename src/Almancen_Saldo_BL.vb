' Exposes one stateless shared call that returns the Decimal from
' Almancen_Saldo_DAO.Obtener_Stock_Fecha, unchanged, for a product code and IdAlmacen.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Almancen_Saldo_BL

#Region "Select"

    Public Shared Function Obtener_Stock_Fecha(ByVal Codigo_Producto As String, ByVal IdAlmacen As Int32) As Decimal
        Return Almancen_Saldo_DAO.Obtener_Stock_Fecha(Codigo_Producto, IdAlmacen)
    End Function

#End Region

End Class
