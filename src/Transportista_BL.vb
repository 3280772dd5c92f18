' Shared pass-throughs to Transportista_DAO for carriers: an insert returning an integer, an edit,
' a delete, a full list and a fetch by id. Each returns the DAO result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Transportista_BL
    Public Shared Function nuevo(be As Transportista_BE) As Integer
        Return Transportista_DAO.nuevo(be)
    End Function

    Public Shared Function editar(be As Transportista_BE) As Boolean
        Return Transportista_DAO.editar(be)
    End Function

    ''' <summary>
    ''' idtransportista has no declared type, so it is an Object and is passed to the DAO exactly as
    ''' received.
    ''' </summary>
    Public Shared Function eliminar(idtransportista) As Boolean
        Return Transportista_DAO.eliminar(idtransportista)
    End Function

    Public Shared Function traerTransportistas() As DataTable
        Return Transportista_DAO.traerTransportistas()
    End Function

    Public Shared Function traerTransportistaPorID(id As Integer) As Transportista_BE
        Return Transportista_DAO.traerTransportistaPorID(id)
    End Function
End Class
