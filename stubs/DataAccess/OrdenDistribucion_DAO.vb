' Stand-in for the data tier: OrdenDistribucion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class OrdenDistribucion_DAO

    Public Shared Function activarOD(idDistribucion As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idDistribucion)
    End Function

    Public Shared Function actualizaCaja(be As OrdenDistribucion_BE, BEmov As Movimiento_Cuenta_Banco_BE, BEVou As Voucher_BE) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), be, BEmov, BEVou)
    End Function

    Public Shared Function actualizaCajaActualizaBanco(be As OrdenDistribucion_BE, BEmov As Movimiento_Cuenta_Banco_BE, BEMovCheques As Movimiento_Cuenta_Banco_BE, BEvou As Voucher_BE) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), be, BEmov, BEMovCheques, BEvou)
    End Function

    Public Shared Function actualizaKardexConNuevaOD(idDistribucion_antigua As Integer, idDistribucion_nueva As Integer, idkardex As Integer, flagActualizaOD As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idDistribucion_antigua, idDistribucion_nueva, idkardex, flagActualizaOD)
    End Function

    Public Shared Function actualizaOD(idDistribucion As Integer, idKardex As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idDistribucion, idKardex)
    End Function

    Public Shared Function actualizar(BE As OrdenDistribucion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anulaLiquidacionCaja(iddistribucion As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), iddistribucion, idauditoria)
    End Function

    Public Shared Function anular(iddistribucion As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), iddistribucion, idauditoria)
    End Function

    Public Shared Function aprobacionLogisticaOD(idDistribucion As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idDistribucion)
    End Function

    Public Shared Function aprobacionTesoreriaOD(idDistribucion As Integer, BEVoucher As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idDistribucion, BEVoucher)
    End Function

    Public Shared Function chequesEnCartera(idtransaccion As Integer, idvoucher As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion, idvoucher)
    End Function

    Public Shared Function chequesRecibios(iddistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddistribucion)
    End Function

    Public Shared Function liquidacionReparto(iddistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddistribucion)
    End Function

    Public Shared Function liquidacionRepartoDetallado(iddistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddistribucion)
    End Function

    Public Shared Function LiquidacionVentaPrint(idDistribucion As Integer, flag_reparto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idDistribucion, flag_reparto)
    End Function

    Public Shared Function listaCabecerasPorFecha(Desde As Date, Hasta As Date, idvendedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Desde, Hasta, idvendedor)
    End Function

    Public Shared Function nuevo(be As OrdenDistribucion_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function obtenerCabecera(idDistribucion As Integer) As OrdenDistribucion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idDistribucion)
    End Function

    Public Shared Function obtenerDetalle(idDistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idDistribucion)
    End Function

    Public Shared Function resumenLiquidacionCajaDiario(fecha As Date, codigo_banco As String, cuenta_banco As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fecha, codigo_banco, cuenta_banco)
    End Function

    Public Shared Function RPTHistorialLiquidacionCaja() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RPTLiquidacionCaja() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RPTLiquidacionComodato() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RPTLiquidacionVenta() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RPTResumenLiquidacionCajaDiario() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerODLiquidacionCaja(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function transferenciaCheques(TBCheques As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBCheques)
    End Function
End Class
