' Stand-in for the data tier: General_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class General_DAO

    Public Shared Function EsDocumentoconFacturaElectronica(codigoDocumento As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigoDocumento)
    End Function

    Public Shared Function Lista_CB_Horarios() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Modulos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Monedas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Plantillas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipos_Calculo() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipo_Cuenta() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener_Cuenta_CuentaBanco_Cuenta(Codigo_Banco As String, Cuenta_Banco As String, Anio As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Anio)
    End Function

    Public Shared Function Obtener_Cuenta_Plan_Contable_Cuenta_Automatica(Cuenta_Automatica As String, Anio As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Cuenta_Automatica, Anio)
    End Function

    Public Shared Function traerGestorCorreos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
