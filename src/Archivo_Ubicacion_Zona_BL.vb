' Forwards every Archivo_Ubicacion_Zona operation to Archivo_Ubicacion_Zona_DAO through shared
' functions that keep no state. Inputs pass through unchanged and outputs come back exactly as the
' DAO produces them. Any rule about filters, duplicate records or missing ids therefore belongs to
' the DAO.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Archivo_Ubicacion_Zona_BL

    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Archivo_Ubicacion_Zona_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Contar_Registro(ByVal idubicacion_zona As Integer) As Integer
        Return Archivo_Ubicacion_Zona_DAO.Contar_Registro(idubicacion_zona)
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_Zona_BE) As Boolean
        Return Archivo_Ubicacion_Zona_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal idubicacion_zona As Integer) As Archivo_Ubicacion_Zona_BE
        Return Archivo_Ubicacion_Zona_DAO.Obtener(idubicacion_zona)
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_Zona_BE) As Boolean
        Return Archivo_Ubicacion_Zona_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Because there is no As clause, callers receive this result as Object.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idubicacion_zona As Integer)
        Return Archivo_Ubicacion_Zona_DAO.Eliminar(idubicacion_zona)
    End Function

End Class
