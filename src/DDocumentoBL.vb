' Instance wrapper around DDocumento_DAO for DDocumentoBE entities, in which the read,
' insert-or-update and delete methods each pass the entity to the DAO and return the list it
' yields.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class DDocumentoBL
    Private oDDocumentoDL As DDocumento_DAO
    ''' <summary>
    ''' The constructor creates the DAO, so each method needs an instance made with New.
    ''' </summary>
    Public Sub New()
        oDDocumentoDL = New DDocumento_DAO()
    End Sub
    Public Function fnGetDDocumento(ByVal oEntity As BusinessEntities.DDocumentoBE) As List(Of BusinessEntities.DDocumentoBE)
        Return oDDocumentoDL.fnGetDDocumento(oEntity)
    End Function
    Public Function fnInsUpdDDocumento(ByVal oEntity As BusinessEntities.DDocumentoBE) As List(Of BusinessEntities.DDocumentoBE)
        Return oDDocumentoDL.fnInsUpdDDocumento(oEntity)
    End Function
    Public Function fnDelDDocumento(ByVal oEntity As BusinessEntities.DDocumentoBE) As List(Of BusinessEntities.DDocumentoBE)
        Return oDDocumentoDL.fnDelDDocumento(oEntity)
    End Function
End Class
