' Stand-in for the data tier: Asiento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Asiento_DAO

    Public Shared Function Asiento_Documento_Letra_x_Cobrar(BE As Credito_BE, TB As DataTable, TB_Cuota As DataTable) As Voucher_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), BE, TB, TB_Cuota)
    End Function
End Class
