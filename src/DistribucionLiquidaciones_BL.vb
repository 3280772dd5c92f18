' Shared pass-through for liquidations keyed by idvendedor. One call returns any open liquidation
' as a DataTable, and the other creates one and returns the DAO's String result.
Imports TelviZo.DataAccess

Public Class DistribucionLiquidaciones_BL

    Public Shared Function buscaLiquidacionAbierta(idvendedor As Integer) As DataTable
        Return DistribucionLiquidaciones_DAO.buscaLiquidacionAbierta(idvendedor)
    End Function

    Public Shared Function nuevaLiquidacion(idvendedor As Integer) As String
        Return DistribucionLiquidaciones_DAO.nuevaLiquidacion(idvendedor)
    End Function

End Class
