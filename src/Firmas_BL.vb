' Facade for Firmas_BE records: create, list, look up by user code or by id, and update, each
' delegated straight to Firmas_DAO with the result returned unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Firmas_BL

    ''' <summary>
    ''' Created with each Firmas_BL and shared by all of its calls.
    ''' </summary>
    Private DAO As New Firmas_DAO

    Public Function nuevo(ByVal BE As Firmas_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function traerFirmas() As DataTable
        Return DAO.traerFirmas()
    End Function
    Public Function buscarFirmaPorUsuario(ByVal codigo_usuario As String) As Firmas_BE
        Return DAO.buscarFirmaPorUsuario(codigo_usuario)
    End Function
    Public Function buscarFirmaPorID(ByVal idfirma As Integer) As Firmas_BE
        Return DAO.buscarFirmaPorID(idfirma)
    End Function
    Public Function actualizar(ByVal BE As Firmas_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
End Class
