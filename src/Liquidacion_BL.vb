' Forwards settlement operations to Liquidacion_DAO, keyed by the Integer IdLiquidacion. Each
' function passes its arguments through in order and returns the DAO's value unchanged. Creating
' or updating a settlement sends provision movements, a voucher and bank movements along with it
' in one call.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Liquidacion_BL
    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Integer, ByVal Mes As Integer) As DataTable
        Return Liquidacion_DAO.Listar_Todos_Cabecera(Anio, Mes)
    End Function
    Public Shared Function Listar_Todos_Detalles(ByVal IdLiquidacion As Integer) As DataTable
        Return Liquidacion_DAO.Listar_Todos_Detalles(IdLiquidacion)
    End Function
    ''' <summary>
    ''' BE_Prov holds Provision_BE.MovimientoBE entries, not Provision_BE objects. Returns the DAO's
    ''' Integer, while Actualiza returns Boolean.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Liquidacion_BE, _
                                     ByVal BE_Prov As List(Of Provision_BE.MovimientoBE), _
                                        ByVal Be_Vou As Voucher_BE, _
                                              ByVal BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE)) As Integer
        Return Liquidacion_DAO.Nuevo(BE, BE_Prov, Be_Vou, BE_CtaBcoMov)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal IdLiquidacion As Integer) As Liquidacion_BE
        Return Liquidacion_DAO.Obtener_Cabecera(IdLiquidacion)
    End Function
    ''' <summary>
    ''' Takes the same four arguments in the same order as Nuevo, so keep the two aligned when
    ''' either changes.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Liquidacion_BE, _
                                           ByVal BE_Prov As List(Of Provision_BE.MovimientoBE), _
                                                 ByVal Be_Vou As Voucher_BE, _
                                                   ByVal BE_CtaBcoMov As List(Of Movimiento_Cuenta_Banco_BE)) As Boolean
        Return Liquidacion_DAO.Actualiza(BE, BE_Prov, Be_Vou, BE_CtaBcoMov)
    End Function
    ''' <summary>
    ''' Liquidacion_Item selects the line within the settlement. Cuenta and Partida are adjacent
    ''' strings, so swapping them compiles without error.
    ''' </summary>
    Public Shared Function Cambio_Cuenta_Partida_Concepto(ByVal IdLiquidacion As Integer, _
                                                                   ByVal IdAuditoria As Integer, _
                                                                          ByVal Liquidacion_Item As Integer, _
                                                                                ByVal Cuenta As String, _
                                                                                   ByVal Partida As String, _
                                                                                            ByVal Codigo_Concepto As Integer, _
                                                                                              ByVal Be_Vou As Voucher_BE, _
                                                                                               ByVal Codigo_Estado As String) As Boolean
        Return Liquidacion_DAO.Cambio_Cuenta_Partida_Concepto(IdLiquidacion, IdAuditoria, Liquidacion_Item, Cuenta, Partida, Codigo_Concepto, Be_Vou, Codigo_Estado)
    End Function
End Class
