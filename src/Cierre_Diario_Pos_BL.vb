' Cierre_Diario_Pos_BL forwards Contar_Registro for a date, and Nuevo for a Cierre_Diario_Pos_BE,
' to Cierre_Diario_Pos_DAO. Neither method checks its input.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Cierre_Diario_Pos_BL

    Public Shared Function Contar_Registro(ByVal Fecha As Date) As Integer

        Return Cierre_Diario_Pos_DAO.Contar_Registro(Fecha)

    End Function

    Public Shared Function Nuevo(ByVal BE As Cierre_Diario_Pos_BE) As Boolean

        Return Cierre_Diario_Pos_DAO.Nuevo(BE)

    End Function

End Class
