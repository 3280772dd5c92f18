' Reads and saves the single Parametro_Operaciones entity through its DAO; Obtener takes no key.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Parametro_Operaciones_BL

    Public Shared Function Obtener() As Parametro_Operaciones_BE
        Return Parametro_Operaciones_DAO.Obtener()
    End Function

    Public Shared Function Actualiza(BE As Parametro_Operaciones_BE) As Boolean
        Return Parametro_Operaciones_DAO.Actualiza(BE)
    End Function

End Class
