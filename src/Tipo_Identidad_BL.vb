Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

''' <summary>
''' Pass-through to Tipo_Identidad_DAO. Lista_CB here is declared As DataTable, so callers need no
''' cast.
''' </summary>
Public Class Tipo_Identidad_BL
    Public Shared Function Listar_Todos() As DataTable
        ' No instance state; the DAO's table returns unchanged.
        Listar_Todos = Tipo_Identidad_DAO.Listar_Todos()
    End Function

    Public Shared Function Nuevo(ByVal BE As Tipo_Identidad_BE) As Boolean
        ' Returns the DAO's Boolean; BE is not validated here.
        Nuevo = Tipo_Identidad_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Tipo_Identidad As String) As Tipo_Identidad_BE
        ' The key reaches the DAO as passed, Nothing included.
        Obtener = Tipo_Identidad_DAO.Obtener(Tipo_Identidad)
    End Function

    Public Shared Function Actualiza(ByVal BE As Tipo_Identidad_BE) As Boolean
        ' No transaction is started here; the caller's ambient one, if any, applies.
        Actualiza = Tipo_Identidad_DAO.Actualiza(BE)
    End Function
    Public Shared Function Lista_CB() As DataTable
        ' The DAO's table comes back unchanged.
        Lista_CB = Tipo_Identidad_DAO.Lista_CB()
    End Function
End Class
