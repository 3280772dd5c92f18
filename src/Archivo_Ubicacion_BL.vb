' Routes every Archivo_Ubicacion operation straight to Archivo_Ubicacion_DAO through shared
' functions that keep no state. Listing, counting, creating, reading, updating and deleting each
' pass their single argument through unchanged and return the DAO's answer, so any rule about
' these records lives in the DAO.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Archivo_Ubicacion_BL

    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Archivo_Ubicacion_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Contar_Registro(ByVal idubicacion As Integer) As Integer
        Return Archivo_Ubicacion_DAO.Contar_Registro(idubicacion)
    End Function

    Public Shared Function Nuevo(ByVal BE As Archivo_Ubicacion_BE) As Boolean
        Return Archivo_Ubicacion_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal idubicacion As Integer) As Archivo_Ubicacion_BE
        Return Archivo_Ubicacion_DAO.Obtener(idubicacion)
    End Function

    Public Shared Function Actualiza(ByVal BE As Archivo_Ubicacion_BE) As Boolean
        Return Archivo_Ubicacion_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Lacks an As clause, so the result is typed as Object for callers.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idubicacion As Integer)
        Return Archivo_Ubicacion_DAO.Eliminar(idubicacion)
    End Function

End Class
