' Empresa_POS_BL forwards company data requests to Empresa_POS_DAO. Obtener takes no key, so the
' DAO alone decides which record is returned.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Empresa_POS_BL

    Public Shared Function Lista_CB() As Object

        Return Empresa_POS_DAO.Lista_CB()

    End Function

    Public Shared Function Obtener() As Empresa_POS_BE

        Return Empresa_POS_DAO.Obtener()

    End Function

End Class
