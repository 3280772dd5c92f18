' Stateless Shared wrapper that passes division listing, counting, creation, lookup, update and
' deletion to Division_DAO unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Mantenimiento_BE

Public Class Division_BL
    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Division_DAO.Listar_Todos(filtro)
    End Function
    ''' <summary>
    ''' Takes no filter, unlike Listar_Todos, so the count may not match the rows a filtered listing
    ''' returns.
    ''' </summary>
    Public Shared Function Contar_Registro() As Integer
        Return Division_DAO.Contar_Registro()
    End Function
    Public Shared Function Nuevo(ByVal BE As DivisionBE) As Boolean
        Return Division_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idDivision As Integer) As DivisionBE
        Return Division_DAO.Obtener(idDivision)
    End Function
    Public Shared Function Actualiza(ByVal BE As DivisionBE) As Boolean
        Return Division_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' The deletion outcome comes back as Object, so callers must cast it before testing it.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idDivision As Integer) As Object
        Return Division_DAO.Eliminar(idDivision)
    End Function
End Class
