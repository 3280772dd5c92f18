' Shared pass-through from Operadores_BE operations to Operadores_DAO, keyed by an integer named
' idZona, with results coming back unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Operadores_BL

    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable

        Return Operadores_DAO.Listar_Todos(filtro)

    End Function


    Public Shared Function Contar_Registro(ByVal idZona As Integer) As Integer

        Return Operadores_DAO.Contar_Registro(idZona)

    End Function

    Public Shared Function Nuevo(ByVal BE As Operadores_BE) As Boolean

        Return Operadores_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(ByVal idZona As Integer) As Operadores_BE

        Return Operadores_DAO.Obtener(idZona)

    End Function

    Public Shared Function Actualiza(ByVal BE As Operadores_BE) As Boolean

        Return Operadores_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object rather than a typed value.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idZona As Integer)

        Return Operadores_DAO.Eliminar(idZona)

    End Function

End Class
