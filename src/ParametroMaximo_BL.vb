' Shared pass-through to ParametroMaximo_DAO, where reads and deletes identify a record by local
' id together with product code.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class ParametroMaximo_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return ParametroMaximo_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Nuevo(ByVal BE As ParametroMaximo_BE) As Boolean
        Return ParametroMaximo_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idLocal As Integer, ByVal Codigo_Producto As String) As ParametroMaximo_BE
        Return ParametroMaximo_DAO.Obtener(idLocal, Codigo_Producto)
    End Function
    Public Shared Function Actualiza(ByVal BE As ParametroMaximo_BE) As Boolean
        Return ParametroMaximo_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' No return type is declared, so this returns Object, and both parts of the key are required.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idLocal As Integer, ByVal Codigo_Producto As String)
        Return ParametroMaximo_DAO.Eliminar(idLocal, Codigo_Producto)
    End Function

End Class
