' Relays audit and inventory-cut queries to Auditoria_DAO and returns its DataTables unchanged;
' the only work done here is turning two ids into text for the inventory cut.
Imports TelviZo.DataAccess
Public Class Auditoria_BL

    Public Shared Function Listar_Todos_Movimientos(ByVal IdAuditoria As Integer) As DataTable
        Return Auditoria_DAO.Listar_Todos_Movimientos(IdAuditoria)
    End Function
    Public Shared Function Listar_Todos_Movimientos_IdKardex(ByVal IdKardex As Integer) As DataTable
        Return Auditoria_DAO.Listar_Todos_Movimientos_IdKardex(IdKardex)
    End Function
    Public Shared Function Listar_Todos_Movimientos_IdTransaccion(ByVal IdTransaccion As Integer) As DataTable
        Return Auditoria_DAO.Listar_Todos_Movimientos_IdTransaccion(IdTransaccion)
    End Function
    Public Shared Function Listar_Corte_Inventario(ByVal IdEmpresa As Integer, ByVal IdAlmacen As Integer, ByVal Fecha As Date) As DataTable
        ' CStr turns the integer ids into decimal text before the call, so IdEmpresa 7 reaches the
        ' DAO as "7"; Fecha passes through as a Date.
        Return Auditoria_DAO.Listar_Corte_Inventario(CStr(IdEmpresa), CStr(IdAlmacen), Fecha)
    End Function
    Public Shared Function Listar_Todos_Movimientos_Gift_Card(ByVal gift_card As Integer) As DataTable
        Return Auditoria_DAO.Listar_Todos_Movimientos_Gift_Card(gift_card)
    End Function

End Class
