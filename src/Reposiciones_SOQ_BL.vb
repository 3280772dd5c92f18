' Shared pass-throughs to Reposiciones_SOQ_DAO for ParametroMaximo_BE records: a filtered listing,
' an insert, a fetch by local and product code, an update and a delete. Results are returned
' exactly as the DAO gives them.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Reposiciones_SOQ_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Reposiciones_SOQ_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Nuevo(ByVal BE As ParametroMaximo_BE) As Boolean
        Return Reposiciones_SOQ_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idLocal As Integer, ByVal Codigo_Producto As String) As ParametroMaximo_BE
        Return Reposiciones_SOQ_DAO.Obtener(
        idLocal, Codigo_Producto)
    End Function
    Public Shared Function Actualiza(ByVal BE As ParametroMaximo_BE) As Boolean
        Return Reposiciones_SOQ_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Only idLocal is passed, unlike Obtener, which also needs Codigo_Producto. With no As clause
    ''' the result is an Object.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idLocal As Integer)
        Return Reposiciones_SOQ_DAO.Eliminar(
        idLocal)
    End Function
End Class
