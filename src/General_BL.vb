' Shared pass-through to General_DAO, in which the list methods, the account lookups by year and
' the per-document check each return what the DAO returns, with no processing here.
Imports System.Data.OleDb
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class General_BL
    ''' <summary>
    ''' Functions here without an As clause return Object, so callers must cast the result to the
    ''' type the DAO actually produces.
    ''' </summary>
    Public Shared Function Lista_CB_Tipos_Calculo()

        Return General_DAO.Lista_CB_Tipos_Calculo()

    End Function


    Public Shared Function Lista_CB_Modulos()

        Return General_DAO.Lista_CB_Modulos()

    End Function

    Public Shared Function Lista_CB_Horarios()

        Return General_DAO.Lista_CB_Horarios()

    End Function


    Public Shared Function Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(ByVal Cuenta_Automatica As String, ByVal Anio As Integer) As String

        Return General_DAO.Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(Cuenta_Automatica, Anio)

    End Function

    ''' <summary>
    ''' Takes a bank code, a bank account and a year and returns the DAO's account string; no empty
    ''' or missing-value handling happens here.
    ''' </summary>
    Public Shared Function Obtener_Cuenta_CuentaBanco_Cuenta(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Anio As Integer) As String


        Return General_DAO.Obtener_Cuenta_CuentaBanco_Cuenta(Codigo_Banco, Cuenta_Banco, Anio)

    End Function

    Public Shared Function Lista_CB_Plantillas()

        Return General_DAO.Lista_CB_Plantillas()

    End Function

    Public Shared Function traerGestorCorreos()

        Return General_DAO.traerGestorCorreos()

    End Function
    Public Shared Function Lista_CB_Tipo_Cuenta()

        Return General_DAO.Lista_CB_Tipo_Cuenta()

    End Function
    Public Shared Function Lista_CB_Monedas()

        Return General_DAO.Lista_CB_Monedas()

    End Function

    ''' <summary>
    ''' Returns a String, not a Boolean, exactly as the DAO gives it.
    ''' </summary>
    Public Shared Function EsDocumentoconFacturaElectronica(ByVal codigoDocumento As String) As String

        Return General_DAO.EsDocumentoconFacturaElectronica(codigoDocumento)

    End Function

End Class
