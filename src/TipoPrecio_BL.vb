' Shared pass-throughs to TipoPrecio_DAO for inserting, fetching one record by idprecio, listing
' all records and updating, with no added logic.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class TipoPrecio_BL
    Public Shared Function nuevo(BE As TipoPrecio_BE) As Boolean
        Return TipoPrecio_DAO.nuevo(BE)
    End Function
    Public Shared Function traerPrecioPorID(idprecio As Integer) As TipoPrecio_BE
        Return TipoPrecio_DAO.traerPrecioPorID(idprecio)
    End Function
    Public Shared Function traerPrecios() As DataTable
        Return TipoPrecio_DAO.traerPrecios()
    End Function
    Public Shared Function actualiza(be As TipoPrecio_BE) As Boolean
        Return TipoPrecio_DAO.actualiza(be)
    End Function
End Class
