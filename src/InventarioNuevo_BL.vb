' Shared pass-through for inventory headers and details. Listing, creating, reading and updating
' forward to InventarioNuevo_DAO and return its result unchanged, with no validation here.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class InventarioNuevo_BL
    Public Shared Function Listar_Todos_Cabecera(ByVal Codigo_Almacen As String, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return InventarioNuevo_DAO.Listar_Todos_Cabecera(Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Inventario As Integer, ByVal Codigo_Almacen As String) As DataTable
        Return InventarioNuevo_DAO.Listar_Todos_Detalles(Codigo_Inventario, Codigo_Almacen)
    End Function
    Public Shared Function Nuevo(ByVal BE As Inventario_BE) As Boolean
        Return InventarioNuevo_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal Codigo_Inventario As Integer, ByVal Codigo_Almacen As String) As Inventario_BE
        Return InventarioNuevo_DAO.Obtener_Cabecera(Codigo_Inventario, Codigo_Almacen)
    End Function
    Public Shared Function Actualiza(ByVal BE As Inventario_BE) As Boolean
        Return InventarioNuevo_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Unlike the other members, this forwards to Inventario_DAO. It also takes Codigo_Almacen
    ''' first and Codigo_Inventario second, the reverse of Listar_Todos_Detalles and
    ''' Obtener_Cabecera, so positional calls must follow this order.
    ''' </summary>
    Public Shared Function Anular(ByVal Codigo_Almacen As String, ByVal Codigo_Inventario As Integer) As Boolean
        Return Inventario_DAO.Anular(Codigo_Almacen, Codigo_Inventario)
    End Function
End Class
