' Forwards inventory header and detail operations to Inventario_DAO, with arguments and results
' unchanged. Records are addressed by an Integer inventory code together with a String warehouse
' code.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Inventario_BL
    Public Shared Function Listar_Todos_Cabecera(Codigo_Almacen As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Inventario_DAO.Listar_Todos_Cabecera(Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function
    ''' <summary>
    ''' Takes the inventory code first and the warehouse second, as Obtener_Cabecera does.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(Codigo_Inventario As Integer, Codigo_Almacen As String) As DataTable
        Return Inventario_DAO.Listar_Todos_Detalles(Codigo_Inventario, Codigo_Almacen)
    End Function
    Public Shared Function Nuevo(ByVal BE As Inventario_BE) As Boolean
        Return Inventario_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener_Cabecera(Codigo_Inventario As Integer, Codigo_Almacen As String) As Inventario_BE
        Return Inventario_DAO.Obtener_Cabecera(Codigo_Inventario, Codigo_Almacen)
    End Function
    Public Shared Function Actualiza(ByVal BE As Inventario_BE) As Boolean
        Return Inventario_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' The argument order is reversed here compared with Listar_Todos_Detalles and
    ''' Obtener_Cabecera: warehouse first, then inventory code, matching the DAO call.
    ''' </summary>
    Public Shared Function Anular(Codigo_Almacen As String, Codigo_Inventario As Integer) As Boolean
        Return Inventario_DAO.Anular(Codigo_Almacen, Codigo_Inventario)
    End Function
End Class
