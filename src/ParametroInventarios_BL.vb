' Shared pass-through to ParametroInventarios_DAO for reading, updating and creating the inventory
' parameter record.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class ParametroInventarios_BL

    Public Shared Function Obtener() As ParametroInventarios_BE
        Return ParametroInventarios_DAO.Obtener
    End Function
    Public Shared Function Actualiza(ByVal BE As ParametroInventarios_BE) As Boolean
        Return ParametroInventarios_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Takes no entity and declares no return type, so it returns Object from the parameterless DAO
    ''' call.
    ''' </summary>
    Public Shared Function nuevo()
        Return ParametroInventarios_DAO.nuevo
    End Function
End Class
