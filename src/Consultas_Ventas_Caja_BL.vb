' Serves cash-register sales reports by forwarding each call's arguments to the data-access
' function of the same name and returning its result unchanged. Most methods take a Fecha_Incio
' and Fecha_Fin range; several also take a bank code and account, a client id or a filter string.
' The two sold-products reports are the ones that add anything: each passes Nothing as an extra
' final argument. No state is kept, and exceptions from the data layer propagate to the caller.
Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio de las consultas vinculadas con ventas por caja
''' </summary>
Public Class Consultas_Ventas_Caja_BL
    ''' <summary>
    ''' Forwards the provider id and date range unchanged; nothing checks that Fecha_Incio is not
    ''' after Fecha_Fin.
    ''' </summary>
    Public Shared Function Listar_Consignaciones(Codigo_Proveedor As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Consignaciones(Codigo_Proveedor, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Listar_Tarjetas_Cheques(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        ' Shares its bank, account and date-range signature with Listar_Cierre_Caja and
        ' ListaVentas; only the DAO function called differs.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Tarjetas_Cheques(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Listar_Cierre_Caja(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Listar_Cierre_Caja_Existencias(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Existencias(Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Listar_Cierre_Caja_Devolucion_Dinero(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Devolucion_Dinero(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Documento(Codigo_Documento As String, Flag_DocManual As String, Anulado As Boolean, Otro_Pago As Boolean, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        ' Codigo_Documento and Flag_DocManual are both Strings, so swapping them compiles; Anulado
        ' and Otro_Pago are both Booleans and carry the same risk.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Documento(Codigo_Documento, Flag_DocManual, Anulado, Otro_Pago, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Listar_Cierre_Caja_Cambio_Precio(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Cambio_Precio(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Cambio_Descuento(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Cambio_Descuento(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaVentas(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.ListaVentas(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function estadoCuentaCliente(Codigo_Banco As String, Cuenta_Banco As String, _
                Fecha_Incio As Date, Fecha_Fin As Date, idcliente As Integer, filtro As String) As DataTable
        ' Six arguments: bank code and account, the date range, then the Integer idcliente and the
        ' filtro string, forwarded in that order.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.estadoCuentaCliente(Codigo_Banco, Cuenta_Banco, _
                Fecha_Incio, Fecha_Fin, idcliente, filtro)
    End Function

    Public Shared Function movimientoCuentaCliente(codigo_moviento_caja As Integer, idcliente As Integer)
        ' Declared without an As clause, so the return type is Object and callers must convert the
        ' result before using it as a table.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.movimientoCuentaCliente(codigo_moviento_caja, idcliente)
    End Function

    '    2. Reportes:  Productos vendidos (detallado y resumido),   lista de ventas.
    '        * Reporte de Productos vendidos (resumido y detallado) : Cantidad de productos vendidos, ventas al crédito y al contado.
    '        * Lista de ventas : Lista de todas mis ventas y creditos en soles y dolares.

    '-------------------------------------------
    'DAO:TELVIZO.DATAACCESS PARA EL REPORTE DE PRODUCTOS VENDIDOS(DETALLADO Y RESUMIDO)
    '-------------------------------------------

    Public Shared Function ProductosVendidosResumen(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, Hora As Date) As DataTable
        ' Codigo_Marca is an Integer here, unlike the String brand codes in the stock queries. The
        ' final Nothing fills a fifth DAO parameter that this wrapper never lets callers set.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.ProductosVendidosResumen(Codigo_Marca, Fecha_Incio, Fecha_Fin, Hora, Nothing)
    End Function

    Public Shared Function ProductosVendidosDetallado(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, Hora As Date) As DataTable
        ' Same arguments and same trailing Nothing as the summary report; only the DAO function
        ' differs.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.ProductosVendidosDetallado(Codigo_Marca, Fecha_Incio, Fecha_Fin, Hora, Nothing)
    End Function

    Public Shared Function Movimiento_VentasReg(Fecha As Date) As DataTable
        ' Takes a single Fecha rather than a range; the Date is forwarded with any time part it
        ' carries.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.Movimiento_VentasReg(Fecha)
    End Function
    Public Shared Function DescuentosReg(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.DescuentosReg(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function NotasCredito(Fecha_Incio As Date, Fecha_Fin As Date, Opcion As Integer) As DataTable
        ' Opcion is an Integer passed untouched; which notes it selects is decided in the data
        ' layer.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.NotasCredito(Fecha_Incio, Fecha_Fin, Opcion)
    End Function

    Public Shared Function VentasHora(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        ' VentasHora, VentasDia and VentasVendedor share one date-range signature and differ only
        ' in the DAO function called.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.VentasHora(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function VentasDia(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.VentasDia(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function VentasVendedor(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.VentasVendedor(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function CierreCaja_DocEmitidos(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.CierreCaja_DocEmitidos(Fecha_Incio, Fecha_Fin)
    End Function
    'Luego para el cierre de caja completo
    Public Shared Function CierreCaja_DocEmitidos_Mejorado(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        ' Identical signature to CierreCaja_DocEmitidos; switching between the two changes which
        ' query runs, not the arguments the caller supplies.
        Return TelviZo.DataAccess.Consultas_Ventas_Caja_DAO.CierreCaja_DocEmitidos_Mejorado(Fecha_Incio, Fecha_Fin)
    End Function

End Class
