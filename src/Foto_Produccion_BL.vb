Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Foto_Produccion_BL

    ''' <summary>
    ''' Returns the foto_produccion_be that the data layer loads for this photo id.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdFoto As Integer) As foto_produccion_be
        Return Foto_Produccion_DAO.Obtener(IdFoto)
    End Function

End Class
