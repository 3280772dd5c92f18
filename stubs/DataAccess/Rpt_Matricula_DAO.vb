' Stand-in for the data tier: Rpt_Matricula_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Matricula_DAO

    Public Shared Function Listar_Ficha_Matricula() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
