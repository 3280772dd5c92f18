' Parametro_POS_BL reads and updates a Parametro_POS_BE through Parametro_POS_DAO. Obtener takes
' no key, so the DAO decides which record it loads.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


Public Class Parametro_POS_BL

    Public Shared Function Obtener() As Parametro_POS_BE

        Return Parametro_POS_DAO.Obtener()

    End Function

    Public Shared Function Actualiza(ByVal BE As Parametro_POS_BE) As Boolean

        Return Parametro_POS_DAO.Actualiza(BE)

    End Function

End Class
