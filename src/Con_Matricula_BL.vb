' Con_Matricula_BL runs membership queries over a date range. Each query returns the DataTable
' built by Con_Matricula_DAO, unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Con_Matricula_BL

    Public Shared Function Listar_Membresia_Movimientos(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime) As DataTable

        Return Con_Matricula_DAO.Listar_Membresia_Movimientos(Fecha_Inicio, Fecha_Fin)

    End Function

    Public Shared Function Listar_Membresia_Asistencias(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime) As DataTable

        Return Con_Matricula_DAO.Listar_Membresia_Asistencias(Fecha_Inicio, Fecha_Fin)

    End Function

    ''' <summary>
    ''' This overload adds Codigo_Matricula ahead of the two dates. Visual Basic picks between the
    ''' overloads by argument count and type, so any call with an Integer and two dates lands here.
    ''' </summary>
    Public Shared Function Listar_Membresia_Asistencias(ByVal Codigo_Matricula As Integer, ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime) As DataTable

        Return Con_Matricula_DAO.Listar_Membresia_Asistencias(Codigo_Matricula, Fecha_Inicio, Fecha_Fin)

    End Function

End Class
