' Business-layer facade for receivables reports. Both methods take no arguments and return the
' DataSet from Rpt_Cuenta_Por_Cobrar_DAO.
Imports TelviZo.DataAccess

Public Class Rpt_Cuenta_Por_Cobrar_BL

    Public Shared Function Listar_Documento_Venta() As DataSet
        Return Rpt_Cuenta_Por_Cobrar_DAO.Listar_Documento_Venta()
    End Function

    Public Shared Function Listar_Cobranza() As DataSet
        Return Rpt_Cuenta_Por_Cobrar_DAO.Listar_Cobranza()
    End Function

End Class
