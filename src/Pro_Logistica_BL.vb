''' <summary>
''' Hands stock recalculation work to Pro_Logistica_DAO, either for a whole warehouse and year or
''' for one product within a date window, returning the DAO's results unchanged.
''' </summary>
Public Class Pro_Logistica_BL

    Public Shared Function Listar_Kardex_Recalculo(ByVal IdAlmacen As Integer, ByVal Anio As Integer) As DataTable
        Return TelviZo.DataAccess.Pro_Logistica_DAO.Listar_Kardex_Recalculo(IdAlmacen, Anio)
    End Function
    ''' <summary>
    ''' Warehouse and year are passed as given; nothing here requires Listar_Kardex_Recalculo to
    ''' have been called first.
    ''' </summary>
    Public Shared Function Recalcular(ByVal IdAlmacen As Integer, ByVal anio As Integer) As Boolean
        Return TelviZo.DataAccess.Pro_Logistica_DAO.Recalcular(IdAlmacen, anio)
    End Function

    ''' <summary>
    ''' Codigo_Almacen is an Integer, like IdAlmacen elsewhere, and is sent with both dates exactly
    ''' as received.
    ''' </summary>
    Public Shared Function recalculaPorProducto(ByVal Codigo_Producto As String, ByVal Codigo_Almacen As Integer, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As Boolean
        Return TelviZo.DataAccess.Pro_Logistica_DAO.recalculaPorProducto(Codigo_Producto, Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function listaProductosParaREcalculo(ByVal idalmacen As Integer) As DataTable
        Return TelviZo.DataAccess.Pro_Logistica_DAO.listaProductosParaREcalculo(idalmacen)
    End Function

End Class
