' Wraps Conductores_DAO in an instance class. Each Conductores_BL owns its own DAO created with
' it, and every method forwards its arguments to that DAO and returns the result.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities


Public Class Conductores_BL
    ''' <summary>
    ''' Created when the BL instance is constructed and reused by every method of that instance.
    ''' </summary>
    Dim DAO As New Conductores_DAO

    Public Function nuevo(ByVal BE As Conductores_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(ByVal BE As Conductores_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function traerConductores() As DataTable
        Return DAO.traerConductores()
    End Function

    Public Function traerConductorPoriD(ByVal id As Integer) As Conductores_BE
        Return DAO.traerConductorPoriD(id)
    End Function

    ''' <summary>
    ''' The audit id is forwarded together with the record id.
    ''' </summary>
    Public Function anular(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function

End Class
