' Lists SUNAT families for one IdSegmento_SUNAT through FamiliaFamilia_SUNAT_DAO.Lista_CB and
' returns the DataTable unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Familia_Familia_SUNAT_BL

    Public Shared Function Lista_CB(ByVal IdSegmento_SUNAT As String) As DataTable
        Return FamiliaFamilia_SUNAT_DAO.Lista_CB(IdSegmento_SUNAT)
    End Function

End Class
