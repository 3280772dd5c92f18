' Stand-in for the data tier: Rpt_Cuenta_Por_Cobrar_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Cuenta_Por_Cobrar_DAO

    Public Shared Function Listar_Cobranza() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Documento_Venta() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
