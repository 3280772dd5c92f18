' Shared pass-through to ParametroTiendaLinea_DAO that reuses ParametroMaximo_BE as its entity
' type. Changes to that entity therefore affect both this class and ParametroMaximo_BL.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class ParametroTiendaLinea_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return ParametroTiendaLinea_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Nuevo(ByVal BE As ParametroMaximo_BE) As Boolean
        Return ParametroTiendaLinea_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idLocal As Integer, ByVal Codigo_Producto As String) As ParametroMaximo_BE
        Return ParametroTiendaLinea_DAO.Obtener(idLocal, Codigo_Producto)
    End Function
    Public Shared Function Actualiza(ByVal BE As ParametroMaximo_BE) As Boolean
        Return ParametroTiendaLinea_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Unlike Obtener, deletion takes only idLocal with no product code. No return type is
    ''' declared, so it returns Object.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idLocal As Integer)
        Return ParametroTiendaLinea_DAO.Eliminar(idLocal)
    End Function

End Class
