' Shared pass-throughs to Reposiciones_Canal_DAO keyed by an integer idZona: a filtered listing, a
' count, an insert, a fetch, an update and a delete. Each function forwards its arguments and
' returns the DAO result, and nothing is cached or validated here.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Reposiciones_Canal_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Reposiciones_Canal_DAO.Listar_Todos(filtro)
    End Function
    Public Shared Function Contar_Registro(ByVal idZona As Integer) As Integer
        Return Reposiciones_Canal_DAO.Contar_Registro(idZona)
    End Function
    Public Shared Function Nuevo(ByVal BE As Reposiciones_Canal_BE) As Boolean
        Return Reposiciones_Canal_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idZona As Integer) As Reposiciones_Canal_BE
        Return Reposiciones_Canal_DAO.Obtener(
        idZona)
    End Function
    Public Shared Function Actualiza(ByVal BE As Reposiciones_Canal_BE) As Boolean
        Return Reposiciones_Canal_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' With no As clause the return type is Object, carrying whatever
    ''' Reposiciones_Canal_DAO.Eliminar yields.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idZona As Integer)
        Return Reposiciones_Canal_DAO.Eliminar(
        idZona)
    End Function
End Class
