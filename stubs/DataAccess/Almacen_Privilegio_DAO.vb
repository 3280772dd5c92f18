' Stand-in for the data tier: Almacen_Privilegio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Almacen_Privilegio_DAO

    Public Shared Function Actualizar(TB As DataTable, IdAlmacen As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TB, IdAlmacen)
    End Function

    Public Shared Function Listar_Todos(IdAlmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen)
    End Function

    Public Shared Function ValidarPrivilegios(IdAlmacen As Integer, IdMovimiento As Integer, Flag As String) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, IdMovimiento, Flag)
    End Function
End Class
