' Instance wrapper over CriteriosExterior_DAO that forwards create, update, delete, void, lookup
' by id, filtered date-range listing and an export query, each directly, with no logic of its own.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class CriteriosExterior_BL
    ''' <summary>
    ''' Built once per instance; every method below goes through this same DAO object.
    ''' </summary>
    Private DAO As New CriteriosExterior_DAO

    Public Function nuevo(BE As CriteriosExterior_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(BE As CriteriosExterior_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    ''' <summary>
    ''' eliminar takes only the id, while anula also needs idauditoria; they call different DAO
    ''' routines.
    ''' </summary>
    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function

    Public Function traerPorID(id As Integer) As CriteriosExterior_BE
        Return DAO.traerPorID(id)
    End Function

    Public Function traerTodos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return DAO.traerTodos(desde, hasta, filtro)
    End Function

    Public Function exportarCriterios() As DataTable
        Return DAO.exportarCriterios
    End Function


End Class
