' Shared pass-through from CentrosComerciales_BE operations to CentrosComerciales_DAO, keyed by an
' integer named idZona; every method returns the DAO result as is, with no checks added.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class CentrosComerciales_BL

    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable

        Return CentrosComerciales_DAO.Listar_Todos(filtro)

    End Function


    Public Shared Function Contar_Registro(ByVal idZona As Integer) As Integer

        Return CentrosComerciales_DAO.Contar_Registro(idZona)

    End Function

    Public Shared Function Nuevo(ByVal BE As CentrosComerciales_BE) As Boolean

        Return CentrosComerciales_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(ByVal idZona As Integer) As CentrosComerciales_BE

        Return CentrosComerciales_DAO.Obtener(idZona)

    End Function

    Public Shared Function Actualiza(ByVal BE As CentrosComerciales_BE) As Boolean

        Return CentrosComerciales_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' No return type is declared, so the function returns Object and callers receive the DAO's
    ''' result boxed rather than typed.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idZona As Integer)

        Return CentrosComerciales_DAO.Eliminar(idZona)

    End Function

End Class
