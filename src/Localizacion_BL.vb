' Forwards Localizacion lookups, branch listing, creation and reads to Localizacion_DAO with no
' added logic.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Localizacion_BL

    ''' <summary>
    ''' Listar_Localizacion and Listar_Sucursal take no filters and return whatever the DAO's full
    ''' query yields.
    ''' </summary>
    Public Shared Function Listar_Localizacion() As DataTable
        Return Localizacion_DAO.Listar_Localizacion()
    End Function

    Public Shared Function Listar_Sucursal() As DataTable
        Return Localizacion_DAO.Listar_Sucursal()
    End Function

    Public Shared Function Nuevo(be As Localizacion_BE) As Boolean
        Return Localizacion_DAO.Nuevo(be)
    End Function

    Public Shared Function Obtener(idLocalizacion As Integer) As Localizacion_BE
        Return Localizacion_DAO.Obtener(idLocalizacion)
    End Function

End Class
