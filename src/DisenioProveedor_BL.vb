' Forwards a new DisenioProveedor_BE to DisenioProveedor_DAO.nuevo and returns the Integer it
' produces.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class DisenioProveedor_BL
    Private BL As New DisenioProveedor_DAO

    Public Function nuevo(BE As DisenioProveedor_BE) As Integer
        Return BL.nuevo(BE)
    End Function

End Class
