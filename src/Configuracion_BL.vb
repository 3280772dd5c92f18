' Shared pass-through for Configuracion_BE records, in which create, update, list, delete and
' filtered-list calls go straight to Configuracion_DAO and return its results unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Configuracion_BL

    Public Shared Function Nuevo(ByVal BE As Configuracion_BE) As Boolean

        Return Configuracion_DAO.Nuevo(BE)

    End Function


    Public Shared Function Actualiza(ByVal BE As Configuracion_BE) As Boolean

        Return Configuracion_DAO.Actualiza(BE)

    End Function


    Public Shared Function Listar_Todas_Configuraciones() As DataTable

        Return Configuracion_DAO.Listar_Todas_Configuraciones()

    End Function

    ''' <summary>
    ''' An entry is chosen by the IdTabla and IdItem pair, both strings; the filter method below
    ''' takes the same pair plus value, abbreviation and a state flag, all passed as text.
    ''' </summary>
    Public Shared Function eliminarConfiguracion(IdTabla As String, IdItem As String) As Boolean

        Return Configuracion_DAO.eliminarConfiguracion(IdTabla, IdItem)

    End Function

    Public Shared Function Listar_Configuracion_filtros(IdTabla As String, IdItem As String, vcValor As String, vcAbreviatura As String, bEstado As String) As DataTable

        Return Configuracion_DAO.Listar_Configuracion_filtros(IdTabla, IdItem, vcValor, vcAbreviatura, bEstado)

    End Function

End Class
