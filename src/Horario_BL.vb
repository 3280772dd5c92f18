' Horario_BL forwards schedule listing, reading, creation and updating to Horario_DAO and returns
' each result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Horario_BL

    ''' <summary>
    ''' Armar_Tabla is passed through untouched. How it changes the returned table is decided in
    ''' Horario_DAO.Listar_Todos.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Codigo_Horario As Integer, ByVal Armar_Tabla As Boolean) As DataTable

        Return Horario_DAO.Listar_Todos(Codigo_Horario, Armar_Tabla)

    End Function

    Public Shared Function Obtener(ByVal Codigo_Horario As Integer, ByVal filtro As String) As Horario_BE

        Return Horario_DAO.Obtener(Codigo_Horario, filtro)

    End Function

    Public Shared Function NuevoHorario(ByVal be As Horario_BE) As Boolean

        Return Horario_DAO.NuevoHorario(be)

    End Function

    ''' <summary>
    ''' The method names differ between the layers: ActualizarHorario here calls
    ''' Horario_DAO.ActualizaHorario. A rename on either side must be matched on the other.
    ''' </summary>
    Public Shared Function ActualizarHorario(ByVal be As Horario_BE) As Boolean

        Return Horario_DAO.ActualizaHorario(be)

    End Function

    Public Shared Function ListarHorarios() As DataTable

        Return Horario_DAO.ListarHorarios()

    End Function

End Class
