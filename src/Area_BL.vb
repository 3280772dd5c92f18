' Thin Shared wrapper that sends area listing, counting, creation, lookup, update and deletion
' straight to Area_DAO without checks or state.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Mantenimiento_BE

Public Class Area_BL
    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Area_DAO.Listar_Todos(filtro)
    End Function
    Public Shared Function Contar_Registro() As Integer
        Return Area_DAO.Contar_Registro()
    End Function
    Public Shared Function Nuevo(ByVal BE As AreaBE) As Boolean
        Return Area_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idArea As Integer) As AreaBE
        Return Area_DAO.Obtener(idArea)
    End Function
    Public Shared Function Actualiza(ByVal BE As AreaBE) As Boolean
        Return Area_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Deletion's result is passed on as Object, so callers must cast or inspect it themselves
    ''' rather than rely on a Boolean.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idArea As Integer) As Object
        Return Area_DAO.Eliminar(idArea)
    End Function
End Class
