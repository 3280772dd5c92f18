' Stand-in for the data tier: Rpt_Caja_Banco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Caja_Banco_DAO

    Public Shared Function Listar_Movimiento() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Transferencia() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
