' Stand-in for the data tier: Cierre_Diario_Pos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Cierre_Diario_Pos_DAO

    Public Shared Function Contar_Registro(Fecha As Date) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha)
    End Function

    Public Shared Function Nuevo(BE As Cierre_Diario_Pos_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
