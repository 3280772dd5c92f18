' Instance wrapper that sends document registrations to its own RegistroDocumentos_DAO. The header
' entity and a DataTable of detail rows travel together on create and update, so the DAO handles
' both in one call.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class RegistroDocumentos_BL
    Dim DAO As New RegistroDocumentos_DAO
    ''' <summary>
    ''' Returns an Integer from the DAO, unlike actualizar, which returns a Boolean.
    ''' </summary>
    Public Function nuevo(ByVal BE As RegistroDocumentos_BE, ByVal TBDetalles As DataTable) As Integer
        Return DAO.nuevo(BE, TBDetalles)
    End Function
    Public Function actualizar(ByVal BE As RegistroDocumentos_BE, ByVal TBDetalles As DataTable) As Boolean
        Return DAO.actualizar(BE, TBDetalles)
    End Function
    Public Function traerRegistroDocumentoPoriD(ByVal id As Integer) As RegistroDocumentos_BE
        Return DAO.traerRegistroDocumentoPoriD(id)
    End Function
    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    ''' <summary>
    ''' Fetches the detail rows for a single registration id, in the same DataTable form that nuevo
    ''' and actualizar accept.
    ''' </summary>
    Public Function traerDetalles(ByVal idRegistroDocumento As Integer) As DataTable
        Return DAO.traerDetalles(idRegistroDocumento)
    End Function
    Public Function traerTodoDocumentoRegistro() As DataTable
        Return DAO.traerTodoDocumentoRegistro
    End Function

End Class
