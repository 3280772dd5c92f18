Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

''' <summary>
''' Pass-through to Erp_Acceso_DAO. Access ids are Integers, and nothing is validated or caught
''' here.
''' </summary>
Public Class Erp_Acceso_BL
    ''' <summary>
    ''' Lista todos los Accesos
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera() As DataTable

        Return Erp_Acceso_DAO.Listar_Todos_Cabecera()

    End Function

    ''' <summary>
    ''' Lista todos los Proceso de un Acceso
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdAcceso As Integer) As DataTable

        Return Erp_Acceso_DAO.Listar_Todos_Detalles(IdAcceso)

    End Function

    ''' <summary>
    ''' Registra un nuevo Acceso
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Erp_Acceso_BE) As Boolean

        Return Erp_Acceso_DAO.Nuevo(BE)

    End Function

    ''' <summary>
    ''' Detalle de un Acceso
    ''' </summary>
    Public Shared Function Obtener(ByVal IdAcceso As Integer) As Erp_Acceso_BE

        Return Erp_Acceso_DAO.Obtener(IdAcceso)

    End Function

    ''' <summary>
    ''' Actualiza el Detalle de un Acceso
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Erp_Acceso_BE) As Boolean

        Return Erp_Acceso_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Elimina un Acceso
    ''' </summary>
    Public Shared Function Elimina(ByVal IdAcceso As Integer) As Boolean

        Return Erp_Acceso_DAO.Elimina(IdAcceso)

    End Function
End Class
