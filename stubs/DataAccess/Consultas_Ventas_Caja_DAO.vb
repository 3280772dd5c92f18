' Stand-in for the data tier: Consultas_Ventas_Caja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Consultas_Ventas_Caja_DAO

    Public Shared Function CierreCaja_DocEmitidos(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function CierreCaja_DocEmitidos_Mejorado(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function DescuentosReg(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function estadoCuentaCliente(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date, idcliente As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin, idcliente, filtro)
    End Function

    Public Shared Function Listar_Cierre_Caja(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Cambio_Descuento(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Cambio_Precio(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Devolucion_Dinero(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Documento(Codigo_Documento As String, Flag_DocManual As String, Anulado As Boolean, Otro_Pago As Boolean, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Flag_DocManual, Anulado, Otro_Pago, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Cierre_Caja_Existencias(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Consignaciones(Codigo_Proveedor As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Proveedor, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Tarjetas_Cheques(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaVentas(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function movimientoCuentaCliente(codigo_moviento_caja As Integer, idcliente As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_moviento_caja, idcliente)
    End Function

    Public Shared Function Movimiento_VentasReg(Fecha As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha)
    End Function

    Public Shared Function NotasCredito(Fecha_Incio As Date, Fecha_Fin As Date, Opcion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Opcion)
    End Function

    Public Shared Function ProductosVendidosDetallado(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, Hora As Object, HoraFin As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Marca, Fecha_Incio, Fecha_Fin, Hora, HoraFin)
    End Function

    Public Shared Function ProductosVendidosDetalladoPorHora(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, HoraIni As Date, HoraFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Marca, Fecha_Incio, Fecha_Fin, HoraIni, HoraFin)
    End Function

    Public Shared Function ProductosVendidosResumen(Codigo_Marca As Integer, Fecha_Incio As Date, Fecha_Fin As Date, Hora As Object, HoraFin As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Marca, Fecha_Incio, Fecha_Fin, Hora, HoraFin)
    End Function

    Public Shared Function VentasDia(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function VentasHora(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function VentasVendedor(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function
End Class
