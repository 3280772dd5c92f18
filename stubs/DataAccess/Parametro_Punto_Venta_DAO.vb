' Stand-in for the data tier: Parametro_Punto_Venta_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Parametro_Punto_Venta_DAO

    Public Shared Function Actualiza(BE As Parametro_Punto_Venta_BE, BE_Sede As Sede_Central_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Sede)
    End Function

    Public Shared Function Obtener(Flag_SC As Boolean) As Parametro_Punto_Venta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function
End Class
