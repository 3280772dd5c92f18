' Stand-in for the data tier: VTEX_ALMACENES_WHITELABELS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class VTEX_ALMACENES_WHITELABELS_DAO

    Public Shared Function Listar_Almacenes_WhiteLabels(IDALMACEN As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDALMACEN)
    End Function

    Public Shared Function Listar_ID_Almacenes_WhiteLabels(CAMPO As String, WhiteLabels As String, codigo_marca As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CAMPO, WhiteLabels, codigo_marca)
    End Function
End Class
