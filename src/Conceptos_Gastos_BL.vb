' Forwards Conceptos_Gastos list, count, create, read, update and delete calls to
' Conceptos_Gastos_DAO, returning each DAO result unchanged and holding no state between calls.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Conceptos_Gastos_BL

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Conceptos_Gastos_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Contar_Registro(idConcepto As Integer) As Integer
        Return Conceptos_Gastos_DAO.Contar_Registro(idConcepto)
    End Function

    Public Shared Function Nuevo(BE As Conceptos_Gastos_BE) As Boolean
        Return Conceptos_Gastos_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(idConcepto As Integer) As Conceptos_Gastos_BE
        Return Conceptos_Gastos_DAO.Obtener(idConcepto)
    End Function

    Public Shared Function Actualiza(BE As Conceptos_Gastos_BE) As Boolean
        Return Conceptos_Gastos_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' With no As clause the result comes back typed as Object, so callers get whatever the DAO
    ''' returns without a Boolean conversion.
    ''' </summary>
    Public Shared Function Eliminar(idConcepto As Integer)
        Return Conceptos_Gastos_DAO.Eliminar(idConcepto)
    End Function

End Class
