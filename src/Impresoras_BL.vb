' Instance business layer for printers. Each call forwards to one Impresoras_DAO created with the
' object and returns its result, with no checks of its own.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Impresoras_BL

    Dim DAO As New Impresoras_DAO


    Public Function nuevo(BE As Impresoras_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function


    Public Function actualizar(BE As Impresoras_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function traerImpresoras() As DataTable
        Return DAO.traerImpresoras()
    End Function

    Public Function traerimpresoraPoriD(id As Integer) As Impresoras_BE
        Return DAO.traerimpresoraPoriD(id)
    End Function


    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

End Class
