Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Sede_Central_BL

    ''' <summary>
    ''' Takes no key and returns the Sede_Central_BE from the DAO.
    ''' </summary>
    Public Shared Function Obtener() As Sede_Central_BE
        Return Sede_Central_DAO.Obtener()
    End Function

End Class
