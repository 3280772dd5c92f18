' Exposes Archivo_Ubicacion_Tipo records through shared functions that delegate one-to-one to
' Archivo_Ubicacion_Tipo_DAO. No instance, state or validation is involved. Each argument is
' forwarded as given and each result is returned as received, so the DAO defines the behavior for
' bad ids and filters.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Archivo_Ubicacion_Tipo_BL

    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Archivo_Ubicacion_Tipo_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Contar_Registro(ByVal idubicacion_tipo As Integer) As Integer
        Return Archivo_Ubicacion_Tipo_DAO.Contar_Registro(idubicacion_tipo)
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Tipo_BE) As Boolean
        Return Archivo_Ubicacion_Tipo_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal idubicacion_tipo As Integer) As Archivo_Ubicacion_Tipo_BE
        Return Archivo_Ubicacion_Tipo_DAO.Obtener(idubicacion_tipo)
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Tipo_BE) As Boolean
        Return Archivo_Ubicacion_Tipo_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Declared without As, so this function returns Object even when the DAO yields a Boolean.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idubicacion_tipo As Integer)
        Return Archivo_Ubicacion_Tipo_DAO.Eliminar(idubicacion_tipo)
    End Function

End Class
