' Returns the DAO's DataTable for a product code and an Integer customer code, passed on
' unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class DocumentosNoRegistrados_BL
    Public Shared Function ventasPorClienteProducto(ByVal codigo_producto As String, ByVal codigo_cliente As Integer) As DataTable
        Return DocumentosNoRegistrados_DAO.ventasPorClienteProducto(codigo_producto, codigo_cliente)
    End Function
End Class
