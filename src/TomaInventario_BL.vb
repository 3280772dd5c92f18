' Shared pass-throughs for inventory counts keyed by inventory number and warehouse code. They
' cover a header listing by date range, a detail listing, an insert, a header fetch, an update, a
' cancellation and a print data source. All forward to TomaInventario_DAO except the header
' listing, which goes to Inventario_DAO.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class TomaInventario_BL
    Public Shared Function Listar_Todos_Cabecera(ByVal Codigo_Almacen As String, ByVal Fecha_Incio As DateTime, ByVal Fecha_Fin As DateTime) As DataTable
        ' Calls Inventario_DAO rather than TomaInventario_DAO, passing the warehouse code and the
        ' start and end dates.
        Return Inventario_DAO.Listar_Todos_Cabecera(Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function
    ''' <summary>
    ''' Detail rows need both the inventory number and the warehouse code, the same pair
    ''' Obtener_Cabecera uses.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Inventario As Integer, ByVal Codigo_Almacen As String) As DataTable
        Return TomaInventario_DAO.Listar_Todos_Detalles(Codigo_Inventario, Codigo_Almacen)
    End Function
    Public Shared Function Nuevo(ByVal BE As TomaInventario_BE) As Boolean
        Return TomaInventario_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal Codigo_Inventario As Integer, ByVal Codigo_Almacen As String) As TomaInventario_BE
        Return TomaInventario_DAO.Obtener_Cabecera(Codigo_Inventario, Codigo_Almacen)
    End Function
    Public Shared Function Actualiza(ByVal BE As TomaInventario_BE) As Boolean
        Return TomaInventario_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' The argument order is warehouse then inventory, the reverse of Listar_Todos_Detalles and
    ''' Obtener_Cabecera.
    ''' </summary>
    Public Shared Function Anular(ByVal Codigo_Almacen As String, ByVal Codigo_Inventario As Integer) As Boolean
        Return TomaInventario_DAO.Anular(Codigo_Almacen, Codigo_Inventario)
    End Function

    ''' <summary>
    ''' No return type is declared, so the DAO's result is returned as an Object.
    ''' </summary>
    Public Shared Function ImpresionTomaInventario()
        Return TomaInventario_DAO.ImpresionTomaInventario()
    End Function
End Class
