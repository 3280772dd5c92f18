' Business-layer facade for cash and bank reports. Both methods take no arguments and return the
' DataSet produced by Rpt_Caja_Banco_DAO.
Imports TelviZo.DataAccess

Public Class Rpt_Caja_Banco_BL

    Public Shared Function Listar_Transferencia() As DataSet
        Return Rpt_Caja_Banco_DAO.Listar_Transferencia()
    End Function

    Public Shared Function Listar_Movimiento() As DataSet
        Return Rpt_Caja_Banco_DAO.Listar_Movimiento()
    End Function

End Class
