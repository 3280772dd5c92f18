' Forwards Incidentes list, count, create, read, update and delete calls, plus a dated expense
' listing, to Incidentes_DAO, returning each result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Incidentes_BL

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Incidentes_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Contar_Registro(idIncidente As Integer) As Integer
        Return Incidentes_DAO.Contar_Registro(idIncidente)
    End Function

    Public Shared Function Nuevo(BE As Incidentes_BE) As Boolean
        Return Incidentes_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(idIncidente As Integer) As Incidentes_BE
        Return Incidentes_DAO.Obtener(idIncidente)
    End Function

    Public Shared Function Actualiza(BE As Incidentes_BE) As Boolean
        Return Incidentes_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' With no As clause the result is typed as Object, so callers receive the DAO value without a
    ''' Boolean conversion.
    ''' </summary>
    Public Shared Function Eliminar(idIncidente As Integer)
        Return Incidentes_DAO.Eliminar(idIncidente)
    End Function

    ''' <summary>
    ''' The desde and hasta dates bound the expense listing and are passed through without any range
    ''' check.
    ''' </summary>
    Public Shared Function Listar_Todos_Gastos(desde As Date, hasta As Date) As DataTable
        Return Incidentes_DAO.Listar_Todos_Gastos(desde, hasta)
    End Function

End Class
