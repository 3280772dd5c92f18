' Lists SUNAT classes for one IdFamilia_SUNAT through FamiliaClase_SUNAT_DAO.Lista_CB and returns
' its DataTable.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Familia_Clase_SUNAT_BL

    Public Shared Function Lista_CB(ByVal IdFamilia_SUNAT As String) As DataTable
        Return FamiliaClase_SUNAT_DAO.Lista_CB(IdFamilia_SUNAT)
    End Function

End Class
