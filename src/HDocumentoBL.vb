' Instance wrapper around HDocumento_DAO, created in the constructor, for HDocumentoBE entities.
' Reads, deletes and lookups by id return the DAO result. The insert-or-update call threads the
' caller's database transaction through.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Public Class HDocumentoBL
    Private oHDocumentoDL As HDocumento_DAO
    Public Sub New()
        oHDocumentoDL = New HDocumento_DAO()
    End Sub
    Public Function fnGetHDocumento(ByVal oEntity As BusinessEntities.HDocumentoBE) As List(Of BusinessEntities.HDocumentoBE)
        Return oHDocumentoDL.fnGetHDocumento(oEntity)
    End Function
    ''' <summary>
    ''' Hands the given DbTransaction to the DAO and returns the one it gets back; nothing here
    ''' commits or rolls back, so the caller keeps that duty.
    ''' </summary>
    Public Function fnInsUpdHDocumento(ByVal oEntity As BusinessEntities.HDocumentoBE, ByVal transaccion As DbTransaction) As DbTransaction
        Return oHDocumentoDL.fnInsUpdHDocumento(oEntity, transaccion)
    End Function
    Public Function fnDelHDocumento(ByVal oEntity As BusinessEntities.HDocumentoBE) As List(Of BusinessEntities.HDocumentoBE)
        Return oHDocumentoDL.fnDelHDocumento(oEntity)
    End Function
    Public Function traerHDocumento(ByVal idDocumento As String) As BusinessEntities.HDocumentoBE
        Return oHDocumentoDL.traerHDocumento(idDocumento)
    End Function
End Class
