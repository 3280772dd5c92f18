' Instance wrapper over a ParametrosPuntos_DAO created per BL object; each method forwards to the
' same-named DAO method and returns its result.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ParametrosPuntos_BL
    Dim DAO As New ParametrosPuntos_DAO
    ''' <summary>
    ''' Takes no id, unlike traerPorID, so which record comes back is decided entirely by the DAO.
    ''' </summary>
    Public Function traerParametros() As ParametrosPuntos_BE
        Return DAO.traerParametros()
    End Function

    Public Function nuevo(ByVal BE As ParametrosPuntos_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(ByVal BE As ParametrosPuntos_BE) As Boolean
        Return DAO.actualizar(BE)

    End Function

    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    Public Function anula(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function

    Public Function traerPorID(ByVal id As Integer) As ParametrosPuntos_BE
        Return DAO.traerPorID(id)
    End Function

    ''' <summary>
    ''' Filters by a date range, while traerSucursales takes no arguments at all.
    ''' </summary>
    Public Function traerTodos(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function

    Public Function traerSucursales() As DataTable
        Return DAO.traerSucursales()
    End Function

End Class
