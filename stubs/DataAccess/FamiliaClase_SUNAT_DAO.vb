' Stand-in for the data tier: FamiliaClase_SUNAT_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FamiliaClase_SUNAT_DAO

    Public Shared Function Lista_CB(IdFamilia_SUNAT As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdFamilia_SUNAT)
    End Function
End Class
