' Stand-in for the data tier: Cierre_Caja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Cierre_Caja_DAO

    Public Shared Function Existe_FlagAprobado(Codigo_Cierre_Caja As Integer, Con As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Cierre_Caja, Con)
    End Function

    Public Shared Function Nuevo(BE As Cierre_Caja_BE, Con As String) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Con)
    End Function

    Public Shared Function NuevoDetalle(BE As Cierre_Caja_BE, Con As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Con)
    End Function
End Class
