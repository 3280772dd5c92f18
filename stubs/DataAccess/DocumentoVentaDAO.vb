' Stand-in for the data tier: DocumentoVentaDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DocumentoVentaDAO

    Public Shared Function Actualiza(BE As DocumentoVenta_BE, BE_Mov_CuentaBanco As Movimiento_Cuenta_Banco_BE, BE_Back As Documento_Caja_Historial_BE, BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), BEKardex As Kardex_BE, BEGiftCard As Gift_Card_Sede_Central_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Mov_CuentaBanco, BE_Back, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BEKardex, BEGiftCard)
    End Function

    Public Shared Function Anular(idtransaccion As Integer, idauditoria As Integer, idvoucher As Integer, idvoucher_cobranza As Integer, glosa As String, EsDocFactElect As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idtransaccion, idauditoria, idvoucher, idvoucher_cobranza, glosa, EsDocFactElect)
    End Function

    Public Shared Function GrabarDescCumple(idPersona As Integer, ID As Integer, codigo_marca_sucursal As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), idPersona, ID, codigo_marca_sucursal)
    End Function

    Public Shared Function ListaDetalleNotaCredito(idtransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function Listar_Motivo(idtransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function Listar_Todos_Detalles(idtransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function Listar_Todos_Detalles_Descuentos(idtransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function Listar_Todos_Detalles_Temporal(HoraReserva As String, GlosaReserva As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), HoraReserva, GlosaReserva)
    End Function

    Public Shared Function Listar_Todos_Detalles_Vacio() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Movimientos(idtransaccion As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Todos_Movimientos(Valor As String, idtransaccion As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Valor, idtransaccion, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Nuevo(BE As DocumentoVenta_BE, BE_Kardex As Kardex_POS_BE, BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), BE_GiftPos As Gift_Pos_BE, Amortizacion_Sep As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Kardex, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, Amortizacion_Sep)
    End Function

    Public Shared Function NuevoComercial(BE As DocumentoVenta_BE, BE_Kardex As Kardex_BE, BE_Mov_cuentaBanco As Movimiento_Cuenta_Banco_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), BE_GiftPos As Gift_Pos_BE, BEGiftCard As Gift_Card_Sede_Central_BE, Amortizacion_Sep As Boolean, BEVale As ValesConsumo_BE, BEChic As Puntos_Chic_BE, IdEncuesta As Integer, IdPregunta As Integer, IdPersona As Integer, Respuesta As String, Idtransaccion As Integer, idticket As Integer, nro_trx As Integer, nro_caja As Integer) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Kardex, BE_Mov_cuentaBanco, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, BEGiftCard, Amortizacion_Sep, BEVale, BEChic, IdEncuesta, IdPregunta, IdPersona, Respuesta, Idtransaccion, idticket, nro_trx, nro_caja)
    End Function

    Public Shared Function NuevoComercial2(BE As DocumentoVenta_BE, BE_Kardex As Kardex_BE, BE_Mov_cuentaBanco As Movimiento_Cuenta_Banco_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), BE_GiftPos As Gift_Pos_BE, BEGiftCard As Gift_Card_Sede_Central_BE, Amortizacion_Sep As Boolean, BEVale As ValesConsumo_BE, BEChic As Puntos_Chic_BE, IdEncuesta As Integer, IdPregunta As Integer, IdPersona As Integer, Respuesta As String, Idtransaccion As Integer, idticket As Integer, nro_trx As Integer, nro_caja As Integer) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Kardex, BE_Mov_cuentaBanco, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, BEGiftCard, Amortizacion_Sep, BEVale, BEChic, IdEncuesta, IdPregunta, IdPersona, Respuesta, Idtransaccion, idticket, nro_trx, nro_caja)
    End Function

    Public Shared Function NuevoComercialMF(BE As DocumentoVenta_BE, BE_Kardex As Kardex_BE, BE_Mov_CuentaBanco As Movimiento_Cuenta_Banco_BE, BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), BE_GiftPos As Gift_Pos_BE, Amortizacion_Sep As Boolean) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Kardex, BE_Mov_CuentaBanco, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, Amortizacion_Sep)
    End Function

    Public Shared Function NuevoTemporal(BE As DocumentoVenta_BE, GlosaReserva As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, GlosaReserva)
    End Function

    Public Shared Function ObtenerAuditoria(idtransaccion As Integer) As DocumentoVenta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function ObtenerCabecera(idtransaccion As Integer, flag_igual_padre As String) As DocumentoVenta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion, flag_igual_padre)
    End Function

    Public Shared Function ObtenerCabecera_Documento(codigo_documento As String, numero_documento As Integer, numero_serie As Integer, Filtro As String) As DocumentoVenta_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento, numero_documento, numero_serie, Filtro)
    End Function

    Public Shared Function traerMovimientosPorID(idtransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function traerMovimientosPorIDCredito(idtransaccion As Integer, Fecha_Cobranza As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion, Fecha_Cobranza)
    End Function

    Public Shared Function Validar_Enviado_Sunat(idtransaccion As Object) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function
End Class
