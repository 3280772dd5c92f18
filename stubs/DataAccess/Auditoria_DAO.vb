' Stand-in for the data tier: Auditoria_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Auditoria_DAO

    Public Shared Function Listar_Corte_Inventario(IdEmpresa As String, IdAlmacen As String, Fecha As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdEmpresa, IdAlmacen, Fecha)
    End Function

    Public Shared Function Listar_Todos_Movimientos(IdAuditoria As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAuditoria)
    End Function

    Public Shared Function Listar_Todos_Movimientos_Gift_Card(gift_card As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), gift_card)
    End Function

    Public Shared Function Listar_Todos_Movimientos_IdKardex(IdKardex As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdKardex)
    End Function

    Public Shared Function Listar_Todos_Movimientos_IdTransaccion(IdTransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function
End Class
