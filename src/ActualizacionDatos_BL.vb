' Passes an update entity straight to the data-access layer and returns its result.
Imports TelviZo.DataAccess

Public Class ActualizacionDatos_BL
    Public Shared Function Actualizar(ByVal BE As TelviZo.BusinessEntities.ActualizacionDatos_BE) As Boolean
        Return ActualizacionDatos_DAO.Actualizar(BE)
    End Function
End Class
