' Reads, updates and creates the purchase-parameter record through shared calls to
' ParametrosCompras_DAO. Obtener takes no key, so callers cannot choose which record is read.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class ParametrosCompras_BL
    Public Shared Function Obtener() As ParametrosCompras_BE
        Return ParametrosCompras_DAO.Obtener
    End Function


    Public Shared Function Actualiza(ByVal BE As ParametrosCompras_BE) As Boolean
        Return ParametrosCompras_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Has no parameters and no As clause, so the DAO's result reaches callers as Object.
    ''' </summary>
    Public Shared Function nuevo()
        Return ParametrosCompras_DAO.nuevo
    End Function

End Class
