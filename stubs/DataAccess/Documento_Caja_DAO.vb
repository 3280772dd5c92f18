' Stand-in for the data tier: Documento_Caja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Caja_DAO

    Public Shared Function Actualiza(BE As Documento_Caja_BE, BE_Back As Documento_Caja_Historial_BE, BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Back, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas)
    End Function

    Public Shared Function Actualiza_Reimpresion(BE_Back As Documento_Caja_Historial_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE_Back)
    End Function

    Public Shared Function Anular(BE_Back As Documento_Caja_Historial_BE, Motivo_Anulacion As String, Codigo_Almacen As String, Codigo_Documento As String, Codigo_Movimiento As String, TB As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE_Back, Motivo_Anulacion, Codigo_Almacen, Codigo_Documento, Codigo_Movimiento, TB)
    End Function

    Public Shared Function Comprobar_Documento(Serie As String, Documento As String, Codigo_Documento As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Serie, Documento, Codigo_Documento)
    End Function

    Public Shared Function ContarRegistro_Serie(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Documento As String, Serie As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Codigo_Documento, Serie)
    End Function

    Public Shared Function ListaCabecera(Codigo_Movimiento_Caja As Integer, Flag_Enviado As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja, Flag_Enviado, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaCabecera_Documento(Codigo_Producto As String, Fecha_Incio As Date, Fecha_Fin As Date, codigo_documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto, Fecha_Incio, Fecha_Fin, codigo_documento)
    End Function

    Public Shared Function ListaCBSerie(Flag_DocManual As String, Codigo_Documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_DocManual, Codigo_Documento)
    End Function

    Public Shared Function ListaCod_Mov_Caja_Fecha(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaDetalleNotaCredito(Codigo_Movimiento_Caja As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja)
    End Function

    Public Shared Function ListaMovimiento_Caja(Codigo_Movimiento_Caja As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaNotaCredito_Cabecera(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ListaNotaCredito_Movimientos(Codigo_Movimiento_Caja As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja)
    End Function

    Public Shared Function ListarNoEnviados() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_CodMovCaja(Documento As String, Codigo_Documento As String, Flag_DocManual As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Documento, Codigo_Documento, Flag_DocManual)
    End Function

    Public Shared Function Listar_DocsNoCancelados(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Movimiento_Caja As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja)
    End Function

    Public Shared Function Listar_Todos_Detalles_Temporal(HoraReserva As String, GlosaReserva As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), HoraReserva, GlosaReserva)
    End Function

    Public Shared Function Listar_Todos_Movimientos(Codigo_Movimiento_Caja As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaTemporalGlosa() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Documento_Caja_BE, BE_Kardex As Kardex_POS_BE, BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), BE_GiftPos As Gift_Pos_BE, Amortizacion_Sep As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Kardex, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, Amortizacion_Sep)
    End Function

    Public Shared Function NuevoMovimiento(BE As Documento_Caja_BE, BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Mov_CajaVenta)
    End Function

    Public Shared Function NuevoNCManual(BE As Documento_Caja_BE, BE_Kardex As Kardex_POS_BE) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Kardex)
    End Function

    Public Shared Function NuevoNotaCredito(BE As Documento_Caja_BE, flag_numerador_caja As String, BE_Kardex As Kardex_POS_BE) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, flag_numerador_caja, BE_Kardex)
    End Function

    Public Shared Function NuevoTemporal(BE As Documento_Caja_BE, GlosaReserva As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, GlosaReserva)
    End Function

    Public Shared Function ObtenerCabecera(Codigo_Movimiento_Caja As Integer) As Documento_Caja_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Caja)
    End Function

    Public Shared Function ObtenerCabecera_Documento(Documento As String, Codigo_Documento As String, Flag_DocManual As String, Filtro As String) As Documento_Caja_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Documento, Codigo_Documento, Flag_DocManual, Filtro)
    End Function

    Public Shared Function ObtenerCBNro(Serie As Integer, Flag_DocManual As String, Codigo_Documento As String) As Documento_Caja_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Serie, Flag_DocManual, Codigo_Documento)
    End Function

    Public Shared Function ObtenerCBSerie(Flag_DocManual As String, Codigo_Documento As String) As Documento_Caja_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_DocManual, Codigo_Documento)
    End Function
End Class
