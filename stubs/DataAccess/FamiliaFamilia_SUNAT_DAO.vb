' Stand-in for the data tier: FamiliaFamilia_SUNAT_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FamiliaFamilia_SUNAT_DAO

    Public Shared Function Lista_CB(IdSegmento_SUNAT As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSegmento_SUNAT)
    End Function
End Class
