' Passes commercial-area requests straight to Area_Comercial_DAO without checking or changing
' them. It covers text-filtered listing, counting, and creating, reading, updating and deleting
' AreaBE records. A single record is identified by zone id and area id together.
Imports TelviZo.BusinessEntities.Mantenimiento_BE
Imports TelviZo.DataAccess
Public Class Area_Comercial_BL

    Public Shared Function Listar_Todos(filtro As String) As DataTable

        Dim dt = Area_Comercial_DAO.Listar_Todos(filtro)

        Return dt

    End Function

    Public Shared Function Contar_Registro() As Integer

        Dim count = Area_Comercial_DAO.Contar_Registro

        Return count

    End Function

    Public Shared Function Nuevo(BE As AreaBE) As Boolean

        Return Area_Comercial_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(idZona As Integer, idArea As Integer) As AreaBE
        Dim BE As AreaBE = Area_Comercial_DAO.Obtener(idZona, idArea)
        Return BE
    End Function

    Public Shared Function Actualiza(BE As AreaBE) As Boolean
        Return Area_Comercial_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' There is no As clause, so callers get the DAO result typed as Object.
    ''' </summary>
    Public Shared Function Eliminar(idZona As Integer, idArea As Integer)
        Return Area_Comercial_DAO.Eliminar(idZona, idArea)
    End Function
End Class
