' Shared pair that reads the parameters selected by Flag_SC. It saves them together with a
' Sede_Central_BE in one DAO call and returns the DAO's result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ParametroComercialVenta_BL
    Public Shared Function Obtener(ByVal Flag_SC As Boolean) As ParametroComercialVenta_BE
        Return ParametroComercialVenta_DAO.Obtener(Flag_SC)
    End Function
    Public Shared Function Actualiza(ByVal BE As ParametroComercialVenta_BE, ByVal BE_Sede As Sede_Central_BE) As Boolean
        Return ParametroComercialVenta_DAO.Actualiza(BE, BE_Sede)
    End Function
End Class
