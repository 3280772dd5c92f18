' Shared pass-throughs to Zonas_Comercial_DAO for listing, counting, inserting, fetching, updating
' and deleting zones by idZona.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Zonas_Comercial_BL

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Zonas_Comercial_DAO.Listar_Todos(filtro)
    End Function
    ''' <summary>
    ''' Returns the DAO's Integer count for one idZona.
    ''' </summary>
    Public Shared Function Contar_Registro(idZona As Integer) As Integer
        Return Zonas_Comercial_DAO.Contar_Registro(idZona)
    End Function
    Public Shared Function Nuevo(BE As Zonas_Comercial_BE) As Boolean
        Return Zonas_Comercial_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(idZona As Integer) As Zonas_Comercial_BE
        Return Zonas_Comercial_DAO.Obtener(idZona)
    End Function
    Public Shared Function Actualiza(BE As Zonas_Comercial_BE) As Boolean
        Return Zonas_Comercial_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' No As clause is declared, so Visual Basic types the result as Object and whatever the DAO
    ''' returns is handed back as Object.
    ''' </summary>
    Public Shared Function Eliminar(idZona As Integer)
        Return Zonas_Comercial_DAO.Eliminar(idZona)
    End Function

End Class
