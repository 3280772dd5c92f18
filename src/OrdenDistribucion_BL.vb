' Business-layer entry point for distribution orders. Every method is Shared and passes its
' arguments unchanged to the matching OrdenDistribucion_DAO member. The methods cover header and
' detail reads, creation and update, the logistics and treasury approval steps, kardex linking,
' settlement reports, cash and bank settlement, cheque handling and cancellation. The methods that
' return a DataSet take no arguments. The rest return a DataTable, Integer or Boolean, or Object
' where no return type is declared.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class OrdenDistribucion_BL
    ''' <summary>
    ''' idvendedor is forwarded along with the date range, and nothing checks that Desde is not
    ''' after Hasta.
    ''' </summary>
    Public Shared Function listaCabecerasPorFecha(Desde As Date, Hasta As Date, idvendedor As Integer) As DataTable
        Return OrdenDistribucion_DAO.listaCabecerasPorFecha(Desde, Hasta, idvendedor)
    End Function
    Public Shared Function obtenerCabecera(ByVal idDistribucion As Integer) As OrdenDistribucion_BE
        Return OrdenDistribucion_DAO.obtenerCabecera(idDistribucion)
    End Function
    Public Shared Function obtenerDetalle(ByVal idDistribucion As Integer) As DataTable
        Return OrdenDistribucion_DAO.obtenerDetalle(idDistribucion)
    End Function
    ''' <summary>
    ''' Returns the DAO's Integer result rather than a Boolean.
    ''' </summary>
    Public Shared Function nuevo(ByVal be As OrdenDistribucion_BE) As Integer
        Return OrdenDistribucion_DAO.nuevo(be)
    End Function
    ''' <summary>
    ''' Takes the order id and a kardex id, and the Boolean result is the DAO's.
    ''' </summary>
    Public Shared Function actualizaOD(idDistribucion As Integer, ByVal idKardex As Integer) As Boolean
        Return OrdenDistribucion_DAO.actualizaOD(idDistribucion, idKardex)
    End Function
    Public Shared Function aprobacionLogisticaOD(idDistribucion As Integer) As Boolean
        Return OrdenDistribucion_DAO.aprobacionLogisticaOD(idDistribucion)
    End Function
    ''' <summary>
    ''' Unlike the logistics approval, the treasury approval also passes a Voucher_BE built by the
    ''' caller.
    ''' </summary>
    Public Shared Function aprobacionTesoreriaOD(idDistribucion As Integer, BEVoucher As Voucher_BE) As Boolean
        Return OrdenDistribucion_DAO.aprobacionTesoreriaOD(idDistribucion, BEVoucher)
    End Function
    Public Shared Function activarOD(idDistribucion As Integer) As Boolean
        Return OrdenDistribucion_DAO.activarOD(idDistribucion)
    End Function

    ''' <summary>
    ''' flagActualizaOD is a String, not a Boolean. It is forwarded as given together with the old
    ''' and new order ids and the kardex id.
    ''' </summary>
    Public Shared Function actualizaKardexConNuevaOD(idDistribucion_antigua As Integer, idDistribucion_nueva As Integer, idkardex As Integer, flagActualizaOD As String) As Boolean
        Return OrdenDistribucion_DAO.actualizaKardexConNuevaOD(idDistribucion_antigua, idDistribucion_nueva, idkardex, flagActualizaOD)
    End Function

    Public Shared Function RPTliquidacionVenta() As DataSet
        Return OrdenDistribucion_DAO.RPTLiquidacionVenta
    End Function
    ''' <summary>
    ''' flag_reparto is a String and is forwarded unchanged along with the order id.
    ''' </summary>
    Public Shared Function liquidacionVentaPrint(ByVal idDistribucion As Integer, flag_reparto As String) As DataTable
        Return OrdenDistribucion_DAO.LiquidacionVentaPrint(idDistribucion, flag_reparto)
    End Function
    Public Shared Function liquidacionReparto(ByVal iddistribucion As Integer) As DataTable
        Return DataAccess.OrdenDistribucion_DAO.liquidacionReparto(iddistribucion)
    End Function
    Public Shared Function liquidacionRepartoDetallado(ByVal iddistribucion As Integer) As DataTable
        Return DataAccess.OrdenDistribucion_DAO.liquidacionRepartoDetallado(iddistribucion)
    End Function

    Public Shared Function RPTLiquidacionComodato() As DataSet
        Return OrdenDistribucion_DAO.RPTLiquidacionComodato
    End Function

    Public Shared Function actualizar(BE As OrdenDistribucion_BE) As Boolean
        Return OrdenDistribucion_DAO.actualizar(BE)
    End Function

    Public Shared Function chequesRecibios(iddistribucion As Integer) As DataTable
        Return TelviZo.DataAccess.OrdenDistribucion_DAO.chequesRecibios(iddistribucion)
    End Function
    Public Shared Function chequesEnCartera(idtransaccion As Integer, idvoucher As Integer) As DataTable
        Return TelviZo.DataAccess.OrdenDistribucion_DAO.chequesEnCartera(idtransaccion, idvoucher)
    End Function
    ''' <summary>
    ''' No return type is declared, so the caller receives an Object holding the DAO's result. The
    ''' order, the bank movement and the voucher are all passed together in one call.
    ''' </summary>
    Public Shared Function actualizaCaja(ByVal be As OrdenDistribucion_BE, ByVal BEmov As Movimiento_Cuenta_Banco_BE, ByVal BEVou As Voucher_BE)
        Return TelviZo.DataAccess.OrdenDistribucion_DAO.actualizaCaja(be, BEmov, BEVou)
    End Function
    Public Shared Function traerODLiquidacionCaja(desde As Date, hasta As Date, filtro As String) As DataTable
        Return TelviZo.DataAccess.OrdenDistribucion_DAO.traerODLiquidacionCaja(desde, hasta, filtro)
    End Function
    ''' <summary>
    ''' Takes the same arguments as actualizaCaja plus a second bank movement for cheques. It also
    ''' has no declared return type, so it returns Object.
    ''' </summary>
    Public Shared Function actualizaCajaActualizaBanco(be As OrdenDistribucion_BE, BEmov As Movimiento_Cuenta_Banco_BE, BEMovCheques As Movimiento_Cuenta_Banco_BE, BEvou As Voucher_BE)
        Return TelviZo.DataAccess.OrdenDistribucion_DAO.actualizaCajaActualizaBanco(be, BEmov, BEMovCheques, BEvou)
    End Function
    Public Shared Function RPTLiquidacionCaja() As DataSet
        Return OrdenDistribucion_DAO.RPTLiquidacionCaja
    End Function
    Public Shared Function RPTHistorialLiquidacionCaja() As DataSet
        Return OrdenDistribucion_DAO.RPTHistorialLiquidacionCaja
    End Function
    ''' <summary>
    ''' Takes a caller-built DataTable of cheques, and no rows or columns are checked here.
    ''' </summary>
    Public Shared Function transferenciaCheques(TBCheques As DataTable) As Boolean
        Return OrdenDistribucion_DAO.transferenciaCheques(TBCheques)
    End Function
    ''' <summary>
    ''' Takes one date plus bank code and account strings, each passed on as given.
    ''' </summary>
    Public Shared Function resumenLiquidacionCajaDiario(fecha As Date, codigo_banco As String, cuenta_banco As String) As DataTable
        Return OrdenDistribucion_DAO.resumenLiquidacionCajaDiario(fecha, codigo_banco, cuenta_banco)
    End Function
    Public Shared Function RPTResumenLiquidacionCajaDiario() As DataSet
        Return OrdenDistribucion_DAO.RPTResumenLiquidacionCajaDiario
    End Function
    ''' <summary>
    ''' anulaLiquidacionCaja and anular take the same order and audit ids but call different DAO
    ''' members.
    ''' </summary>
    Public Shared Function anulaLiquidacionCaja(iddistribucion As Integer, idauditoria As Integer) As Boolean
        Return OrdenDistribucion_DAO.anulaLiquidacionCaja(iddistribucion, idauditoria)
    End Function
    Public Shared Function anular(iddistribucion As Integer, idauditoria As Integer) As Boolean
        Return OrdenDistribucion_DAO.anular(iddistribucion, idauditoria)
    End Function

End Class
