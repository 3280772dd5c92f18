' Stand-in for the data tier: ParametroComercialVenta_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ParametroComercialVenta_DAO

    Public Shared Function Actualiza(BE As ParametroComercialVenta_BE, BE_Sede As Sede_Central_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Sede)
    End Function

    Public Shared Function Obtener(Flag_SC As Boolean) As ParametroComercialVenta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function
End Class
