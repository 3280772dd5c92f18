' Exposes read-only sales and cash reports, each shared method forwarding its filters to a DAO and
' returning the resulting table unchanged. Calls are split across two DAO classes,
' Consultas_Ventas_Caja_DAO and ConsultasVentasCaja_DAO, so a change to one report's query must be
' made in whichever class that method names. Most methods take a Fecha_Incio to Fecha_Fin range
' plus optional bank, branch, brand or seller keys. Nothing is cached or validated here, and DAO
' exceptions pass straight through.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class ConsultasVentasCaja_BL

    ''' <summary>
    ''' Filters by an integer Codigo_Proveedor, unlike the bank-based reports below, which key on
    ''' Codigo_Banco and Cuenta_Banco strings.
    ''' </summary>
    Public Shared Function Listar_Consignaciones(Codigo_Proveedor As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Consignaciones(Codigo_Proveedor, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Tarjetas_Cheques(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Tarjetas_Cheques(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' IdEmpresa and IdSucursal arrive as strings here, while other layers in this document pass
    ''' them as Integer; the values go to ConsultasVentasCaja_DAO as given.
    ''' </summary>
    Public Shared Function Listar_Cierre_Caja(Codigo_Banco As String, Cuenta_Banco As String, IdEmpresa As String, IdSucursal As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return ConsultasVentasCaja_DAO.Listar_Cierre_Caja(Codigo_Banco, Cuenta_Banco, IdEmpresa, IdSucursal, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Existencias(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Existencias(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Devolucion_Dinero(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Devolucion_Dinero(Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' Four filters narrow the documents: a document code, the Flag_DocManual string and the
    ''' Anulado and Otro_Pago flags, all forwarded with the date range in this order.
    ''' </summary>
    Public Shared Function Listar_Cierre_Caja_Documento(Codigo_Documento As String, Flag_DocManual As String, Anulado As Boolean, Otro_Pago As Boolean, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Documento(Codigo_Documento, Flag_DocManual, Anulado, Otro_Pago, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Cambio_Precio(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Cambio_Precio(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Cambio_Descuento(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Listar_Cierre_Caja_Cambio_Descuento(Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' ListaVentas and ListaVentasXCliente both go to ConsultasVentasCaja_DAO; the per-client
    ''' variant takes only the date range, with no bank account.
    ''' </summary>
    Public Shared Function ListaVentas(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return ConsultasVentasCaja_DAO.ListaVentas(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaVentasXCliente(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return ConsultasVentasCaja_DAO.ListaVentasXCliente(Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' Combines the bank account, date range, idcliente and a free-text filtro in one query; the
    ''' argument order must match the DAO signature exactly.
    ''' </summary>
    Public Shared Function estadoCuentaCliente(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date, idcliente As Integer, filtro As String) As DataTable
        Return Consultas_Ventas_Caja_DAO.estadoCuentaCliente(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin, idcliente, filtro)
    End Function

    ''' <summary>
    ''' Keyed by a single codigo_moviento_caja and idcliente, with no date range; having no As
    ''' clause, its result is typed as Object.
    ''' </summary>
    Public Shared Function movimientoCuentaCliente(codigo_moviento_caja As Integer, idcliente As Integer)
        Return Consultas_Ventas_Caja_DAO.movimientoCuentaCliente(codigo_moviento_caja, idcliente)
    End Function

    ''' <summary>
    ''' ProductosVendidosResumen and ProductosVendidosDetallado take HoraIni and HoraFin as strings,
    ''' whereas ProductosVendidosDetalladoPorHora takes them as Date values.
    ''' </summary>
    Public Shared Function ProductosVendidosResumen(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, HoraIni As String, HoraFin As String) As DataTable
        Return Consultas_Ventas_Caja_DAO.ProductosVendidosResumen(Codigo_Marca, Fecha_Incio, Fecha_Fin, HoraIni, HoraFin)
    End Function

    Public Shared Function ProductosVendidosDetallado(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, HoraIni As String, HoraFin As String) As DataTable
        Return Consultas_Ventas_Caja_DAO.ProductosVendidosDetallado(Codigo_Marca, Fecha_Incio, Fecha_Fin, HoraIni, HoraFin)
    End Function

    Public Shared Function ProductosVendidosDetalladoPorHora(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, HoraIni As Date, HoraFin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.ProductosVendidosDetalladoPorHora(Codigo_Marca, Fecha_Incio, Fecha_Fin, HoraIni, HoraFin)
    End Function

    ''' <summary>
    ''' Takes a single Fecha rather than a range, so it reports on one day.
    ''' </summary>
    Public Shared Function Movimiento_VentasReg(Fecha As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.Movimiento_VentasReg(Fecha)
    End Function

    Public Shared Function DescuentosReg(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.DescuentosReg(Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' Opcion is forwarded as an integer selector alongside the range; its values are interpreted
    ''' only by the DAO.
    ''' </summary>
    Public Shared Function NotasCredito(Fecha_Incio As Date, Fecha_Fin As Date, ByVal Opcion As Integer) As DataTable
        Return Consultas_Ventas_Caja_DAO.NotasCredito(Fecha_Incio, Fecha_Fin, Opcion)
    End Function

    Public Shared Function VentasHora(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.VentasHora(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function VentasDia(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.VentasDia(Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' VentasVendedor and VentasVendedorCentral share a signature and differ only in the DAO method
    ''' they reach, both filtering by an integer idvendedor.
    ''' </summary>
    Public Shared Function VentasVendedor(Fecha_Incio As Date, Fecha_Fin As Date, idvendedor As Integer) As DataTable
        Return ConsultasVentasCaja_DAO.VentasVendedor(Fecha_Incio, Fecha_Fin, idvendedor)
    End Function

    Public Shared Function VentasVendedorCentral(Fecha_Incio As Date, Fecha_Fin As Date, idvendedor As Integer) As DataTable
        Return ConsultasVentasCaja_DAO.VentasVendedorCentral(Fecha_Incio, Fecha_Fin, idvendedor)
    End Function

    ''' <summary>
    ''' The VentasVendedorDetalle family filters by a miTienda string instead of a seller id; the
    ''' Xhora variant adds horaIni and horaFin strings.
    ''' </summary>
    Public Shared Function VentasVendedorDetalle(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String) As DataTable
        Return ConsultasVentasCaja_DAO.VentasVendedorDetalle(Fecha_Incio, Fecha_Fin, miTienda)
    End Function

    Public Shared Function VentasVendedorDetalleAcumulado(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String) As DataTable
        Return ConsultasVentasCaja_DAO.VentasVendedorDetalleAcumulado(Fecha_Incio, Fecha_Fin, miTienda)
    End Function

    Public Shared Function VentasVendedorDetalleXhora(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String, horaIni As String, horaFin As String) As DataTable
        Return ConsultasVentasCaja_DAO.VentasVendedorDetalleXhora(Fecha_Incio, Fecha_Fin, miTienda, horaIni, horaFin)
    End Function

    Public Shared Function VentasVendedorSucursal(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String) As DataTable
        Return ConsultasVentasCaja_DAO.VentasVendedorSucursal(Fecha_Incio, Fecha_Fin, miTienda)
    End Function

    ''' <summary>
    ''' Returns the documents issued in the range through Consultas_Ventas_Caja_DAO.
    ''' </summary>
    Public Shared Function CierreCaja_DocEmitidos(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Consultas_Ventas_Caja_DAO.CierreCaja_DocEmitidos(Fecha_Incio, Fecha_Fin)
    End Function

End Class
