' Reads, saves and checks per-warehouse movement privileges by forwarding to
' Almacen_Privilegio_DAO, with no state of its own.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Public Class Almacen_Privilegio_BL
    Public Shared Function Listar_Todos(ByVal IdAlmacen As Integer) As DataTable
        Return Almacen_Privilegio_DAO.Listar_Todos(IdAlmacen)
    End Function

    Public Shared Function Actualizar(ByRef TB As DataTable, ByVal IdAlmacen As Integer) As Boolean
        Return Almacen_Privilegio_DAO.Actualizar(TB, IdAlmacen)
    End Function

    ''' <summary>
    ''' Flag is passed as a string alongside the warehouse and movement ids, and the DAO's Boolean
    ''' is the answer.
    ''' </summary>
    Public Shared Function ValidarPrivilegios(ByVal IdAlmacen As Integer, ByVal IdMovimiento As Integer, ByVal Flag As String) As Boolean
        Return Almacen_Privilegio_DAO.ValidarPrivilegios(IdAlmacen, IdMovimiento, Flag)
    End Function

End Class
