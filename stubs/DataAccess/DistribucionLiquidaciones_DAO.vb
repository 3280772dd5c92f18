' Stand-in for the data tier: DistribucionLiquidaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DistribucionLiquidaciones_DAO

    Public Shared Function buscaLiquidacionAbierta(idvendedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idvendedor)
    End Function

    Public Shared Function nuevaLiquidacion(idvendedor As Integer) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), idvendedor)
    End Function
End Class
