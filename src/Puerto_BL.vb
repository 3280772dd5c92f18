' Instance wrapper around Puerto_DAO. Each Puerto_BL builds its own DAO and forwards create,
' update, list, read-by-id and cancel calls to it without changes.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities


Public Class Puerto_BL
    ''' <summary>
    ''' Created with the BL instance and shared by all its methods.
    ''' </summary>
    Dim DAO As New Puerto_DAO

    Public Function nuevo(ByVal BE As Puerto_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(ByVal BE As Puerto_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function traerTodos() As DataTable
        Return DAO.traerTodos()
    End Function

    Public Function traerPoriD(ByVal id As Integer) As Puerto_BE
        Return DAO.traerPoriD(id)
    End Function

    ''' <summary>
    ''' Cancellation sends the record id together with an audit id.
    ''' </summary>
    Public Function anular(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function
End Class
