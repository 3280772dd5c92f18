' Forwards the receivable-letter voucher build to Asiento_DAO and returns its Voucher_BE
' unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Asiento_BL

    Public Shared Function Asiento_Documento_Letra_x_Cobrar(BE As Credito_BE, TB As DataTable, TB_Cuota As DataTable) As Voucher_BE

        Return Asiento_DAO.Asiento_Documento_Letra_x_Cobrar(BE, TB, TB_Cuota)

    End Function

End Class
