' Instance wrapper that routes create, update, delete, annul and lookup calls for
' BloqueosMacAddress_BE records to a BloqueosMacAddress_DAO and returns its results unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data
Imports System.Data.OleDb
Public Class BloqueosMacAddress_BL
    ''' <summary>
    ''' The field initializer creates this once per BL object, so all calls on one instance share
    ''' the same DAO object.
    ''' </summary>
    Dim DAO As New BloqueosMacAddress_DAO
    Public Function nuevo(ByVal BE As BloqueosMacAddress_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(ByVal BE As BloqueosMacAddress_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function
    Public Function anula(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(ByVal id As Integer) As BloqueosMacAddress_BE
        Return DAO.traerPorID(id)
    End Function
    Public Function traerTodos(ByVal desde As DateTime, ByVal hasta As DateTime) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function
End Class
