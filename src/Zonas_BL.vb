Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Shared pass-throughs to Zonas_DAO for zones keyed by an integer idZona: a filtered listing, a
''' zone planning listing, a count, an insert, a fetch, an update and a delete. Each returns the DAO
''' result unchanged.
''' </summary>
Public Class Zonas_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Zonas_DAO.Listar_Todos(filtro)
    End Function
    ''' <summary>
    ''' Uses a separate DAO query from Listar_Todos but takes the same single filter string.
    ''' </summary>
    Public Shared Function Listar_Planificacion_Zona(ByVal filtro As String) As DataTable
        Return Zonas_DAO.Listar_Planificacion_Zona(filtro)
    End Function
    ''' <summary>
    ''' The integer count for idZona comes directly from Zonas_DAO.Contar_Registro.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal idZona As Integer) As Integer
        Return Zonas_DAO.Contar_Registro(idZona)
    End Function
    Public Shared Function Nuevo(ByVal BE As Zonas_BE) As Boolean
        Return Zonas_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idZona As Integer) As Zonas_BE
        Return Zonas_DAO.Obtener(
        idZona)
    End Function
    Public Shared Function Actualiza(ByVal BE As Zonas_BE) As Boolean
        Return Zonas_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' No As clause is given, so the DAO's result comes back as an Object.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idZona As Integer)
        Return Zonas_DAO.Eliminar(
        idZona)
    End Function
End Class
