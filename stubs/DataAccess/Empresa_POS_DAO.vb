' Stand-in for the data tier: Empresa_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Empresa_POS_DAO

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener() As Empresa_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
