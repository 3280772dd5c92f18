Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

''' <summary>
''' Pass-through to Tipo_Localizacion_DAO. The entity class is TipoLocalizacion_BE, without the
''' underscore.
''' </summary>
Public Class Tipo_Localizacion_BL

    ''' <summary>
    ''' Returns the DAO's table unchanged; nothing is filtered or cached here.
    ''' </summary>
    Public Shared Function Listar_Tipo_Localizacion() As DataTable
        Return Tipo_Localizacion_DAO.Listar_Tipo_Localizacion()
    End Function

    ''' <summary>
    ''' Passes be to the DAO with no checks, so a Nothing entity reaches it as it is.
    ''' </summary>
    Public Shared Function Nuevo(be As TipoLocalizacion_BE) As Boolean
        Return Tipo_Localizacion_DAO.Nuevo(be)
    End Function

    ''' <summary>
    ''' Whatever the DAO gives for an unknown id comes back unchanged.
    ''' </summary>
    Public Shared Function Obtener(idTipo_Localizacion As Integer) As TipoLocalizacion_BE
        Return Tipo_Localizacion_DAO.Obtener(idTipo_Localizacion)
    End Function

    ''' <summary>
    ''' The Boolean comes straight from the DAO.
    ''' </summary>
    Public Shared Function Actualiza(BE As TipoLocalizacion_BE) As Boolean
        Return Tipo_Localizacion_DAO.Actualiza(BE)
    End Function

End Class
