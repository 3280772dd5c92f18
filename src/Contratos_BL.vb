' Instance wrapper that reads and updates Contratros_BE records through its own Contratos_DAO.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


Public Class Contratos_BL
    ''' <summary>
    ''' Each Contratos_BL gets a fresh DAO at construction.
    ''' </summary>
    Dim dao As New Contratos_DAO
    Public Function traerContratoPorID(ByVal idcontrato As Integer) As Contratros_BE
        Return dao.traerContratoPorID(idcontrato)
    End Function

    Public Function actualizar(ByVal BE As Contratros_BE) As Boolean
        Return dao.actualizar(BE)
    End Function
End Class
