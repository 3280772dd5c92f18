' Stand-in for the data tier: Liquidacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Liquidacion_DAO

    Public Shared Function Actualiza(BE As Liquidacion_BE, BE_Prov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Prov, Be_Vou, BE_CtaBcoMov)
    End Function

    Public Shared Function Cambio_Cuenta_Partida_Concepto(IdLiquidacion As Integer, IdAuditoria As Integer, Liquidacion_Item As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdLiquidacion, IdAuditoria, Liquidacion_Item, Cuenta, Partida, Codigo_Concepto, Be_Vou, Codigo_Estado)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Anio As Integer, Mes As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdLiquidacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdLiquidacion)
    End Function

    Public Shared Function Nuevo(BE As Liquidacion_BE, BE_Prov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Prov, Be_Vou, BE_CtaBcoMov)
    End Function

    Public Shared Function Obtener_Cabecera(IdLiquidacion As Integer) As Liquidacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdLiquidacion)
    End Function
End Class
