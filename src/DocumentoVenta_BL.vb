' Exposes sale-document and cash-document operations as Shared functions that pass every argument
' unchanged to DocumentoVentaDAO or Documento_Caja_DAO and return what that call returns. No
' method validates, converts or caches anything, and the class keeps no state, so calls can come
' in any order and each result depends only on the DAO method reached. No method catches
' exceptions, so any error raised in the data-access layer reaches the caller as is. Listings come
' back as DataTable, lookups as entity objects, and writes as the String, Integer or Boolean their
' DAO counterpart produces.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Holds only Shared members and no fields, so it is used without creating an instance and callers
''' share nothing through it.
''' </summary>
Public Class DocumentoVenta_BL


    ''' <summary>
    ''' The detail rows come straight from DocumentoVentaDAO; an id with no rows yields whatever
    ''' that DAO returns for it, since nothing is checked here.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal idtransaccion As Integer) As DataTable
        Return DocumentoVentaDAO.Listar_Todos_Detalles(idtransaccion)
    End Function

    ''' <summary>
    ''' Separate DAO query from Listar_Todos_Detalles for the same id, so a caller that needs both
    ''' tables makes two independent calls.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Descuentos(ByVal idtransaccion As Integer) As DataTable
        Return DocumentoVentaDAO.Listar_Todos_Detalles_Descuentos(idtransaccion)
    End Function


    Public Shared Function Listar_Todos_Detalles_Vacio() As DataTable
        Return DocumentoVentaDAO.Listar_Todos_Detalles_Vacio()
    End Function

    Public Shared Function Listar_Todos_Detalles_Temporal(ByVal HoraReserva As String, ByVal GlosaReserva As String) As DataTable
        Return DocumentoVentaDAO.Listar_Todos_Detalles_Temporal(HoraReserva, GlosaReserva)
    End Function


    ''' <summary>
    ''' VB picks this overload when a leading String is given, and the four values go to the DAO
    ''' overload of the same shape.
    ''' </summary>
    Public Shared Function Listar_Todos_Movimientos(ByVal Valor As String, ByVal idtransaccion As Integer, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return DocumentoVentaDAO.Listar_Todos_Movimientos(Valor, idtransaccion, Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' Reaches a different DAO overload rather than calling the one above with a default, so the
    ''' two overloads can return different rows.
    ''' </summary>
    Public Shared Function Listar_Todos_Movimientos(ByVal idtransaccion As Integer, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return DocumentoVentaDAO.Listar_Todos_Movimientos(idtransaccion, Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' The entity objects and the Movimiento_Caja_Venta_Cuotas_BE list reach
    ''' DocumentoVentaDAO.Nuevo as the same references, and its String result is returned unchanged;
    ''' nothing here checks for Nothing.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As DocumentoVenta_BE, ByVal BE_Kardex As Kardex_POS_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE, ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BE_GiftPos As Gift_Pos_BE, ByVal Amortizacion_Sep As Boolean) As String
        Return DocumentoVentaDAO.Nuevo(BE, BE_Kardex, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, Amortizacion_Sep)
    End Function

    ''' <summary>
    ''' One of two anular overloads: this one takes ids, glosa and EsDocFactElect and goes to
    ''' DocumentoVentaDAO.Anular, while the one taking a Documento_Caja_Historial_BE goes to
    ''' Documento_Caja_DAO, so overload choice decides which DAO does the work.
    ''' </summary>
    Public Shared Function anular(ByVal idtransaccion As Integer, ByVal idauditoria As Integer, ByVal idvoucher As Integer, ByVal idvoucher_cobranza As Integer, ByVal glosa As String, ByVal EsDocFactElect As String) As Boolean
        Return DocumentoVentaDAO.Anular(idtransaccion, idauditoria, idvoucher, idvoucher_cobranza, glosa, EsDocFactElect)
    End Function

    ''' <summary>
    ''' All seventeen arguments reach DocumentoVentaDAO.NuevoComercial in declared order; the last
    ''' several are Integers, so two swapped at a call site still compile, and naming them keeps the
    ''' order visible.
    ''' </summary>
    Public Shared Function NuevoComercial(ByVal BE As DocumentoVenta_BE, ByVal BE_Kardex As Kardex_BE, ByVal BE_Mov_cuentaBanco As Movimiento_Cuenta_Banco_BE, ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BE_GiftPos As Gift_Pos_BE, ByVal BEGiftCard As Gift_Card_Sede_Central_BE, ByVal Amortizacion_Sep As Boolean, ByVal BEVale As ValesConsumo_BE, ByVal BEChic As Puntos_Chic_BE, ByVal IdEncuesta As Integer, ByVal IdPregunta As Integer, ByVal IdPersona As Integer, ByVal Respuesta As String, ByVal Idtransaccion As Integer, ByVal idticket As Integer, ByVal nro_trx As Integer, ByVal nro_caja As Integer) As Integer
        Return DocumentoVentaDAO.NuevoComercial(BE, BE_Kardex, BE_Mov_cuentaBanco, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, BEGiftCard, Amortizacion_Sep, BEVale, BEChic, IdEncuesta, IdPregunta, IdPersona, Respuesta, Idtransaccion, idticket, nro_trx, nro_caja)
    End Function

    ''' <summary>
    ''' Same signature as NuevoComercial but bound to DocumentoVentaDAO.NuevoComercial2; only the
    ''' method name the caller uses picks the variant.
    ''' </summary>
    Public Shared Function NuevoComercial2(ByVal BE As DocumentoVenta_BE, ByVal BE_Kardex As Kardex_BE, ByVal BE_Mov_cuentaBanco As Movimiento_Cuenta_Banco_BE, ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BE_GiftPos As Gift_Pos_BE, ByVal BEGiftCard As Gift_Card_Sede_Central_BE, ByVal Amortizacion_Sep As Boolean, ByVal BEVale As ValesConsumo_BE, ByVal BEChic As Puntos_Chic_BE, ByVal IdEncuesta As Integer, ByVal IdPregunta As Integer, ByVal IdPersona As Integer, ByVal Respuesta As String, ByVal Idtransaccion As Integer, ByVal idticket As Integer, ByVal nro_trx As Integer, ByVal nro_caja As Integer) As Integer
        Return DocumentoVentaDAO.NuevoComercial2(BE, BE_Kardex, BE_Mov_cuentaBanco, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, BEGiftCard, Amortizacion_Sep, BEVale, BEChic, IdEncuesta, IdPregunta, IdPersona, Respuesta, Idtransaccion, idticket, nro_trx, nro_caja)
    End Function



    Public Shared Function Actualiza(ByVal BE As DocumentoVenta_BE, ByVal BE_Mov_CuentaBanco As Movimiento_Cuenta_Banco_BE, ByVal BE_Back As Documento_Caja_Historial_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE, ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BEKardex As Kardex_BE, ByVal BEGiftCard As Gift_Card_Sede_Central_BE) As Boolean
        Return DocumentoVentaDAO.Actualiza(BE, BE_Mov_CuentaBanco, BE_Back, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BEKardex, BEGiftCard)
    End Function

    ''' <summary>
    ''' Goes through Documento_Caja_DAO, the same class used by the series and number lookups below.
    ''' </summary>
    Public Shared Function NuevoNotaCredito(ByVal BE As Documento_Caja_BE, ByVal flag_numerador_caja As String, ByVal BE_Kardex As Kardex_POS_BE) As String
        Return Documento_Caja_DAO.NuevoNotaCredito(BE, flag_numerador_caja, BE_Kardex)
    End Function

    Public Shared Function NuevoNCManual(ByVal BE As Documento_Caja_BE, ByVal BE_Kardex As Kardex_POS_BE) As String
        Return Documento_Caja_DAO.NuevoNCManual(BE, BE_Kardex)
    End Function

    ''' <summary>
    ''' Returns a Documento_Caja_BE; ObtenerCBNro also takes an Integer Serie, so a series read from
    ''' this result can be passed on to it.
    ''' </summary>
    Public Shared Function ObtenerCBSerie(ByVal Flag_DocManual As String, ByVal Codigo_Documento As String) As Documento_Caja_BE
        Return Documento_Caja_DAO.ObtenerCBSerie(Flag_DocManual, Codigo_Documento)
    End Function

    Public Shared Function ObtenerCBNro(ByVal Serie As Integer, ByVal Flag_DocManual As String, ByVal Codigo_Documento As String) As Documento_Caja_BE
        Return Documento_Caja_DAO.ObtenerCBNro(Serie, Flag_DocManual, Codigo_Documento)
    End Function


    ''' <summary>
    ''' numero_documento comes before numero_serie here, the opposite order from
    ''' Documento_Transaccion_BL.Obener_Id_Transaccion, so positional calls between the two must be
    ''' checked.
    ''' </summary>
    Public Shared Function ObtenerCabecera_Documento(ByVal codigo_documento As String, ByVal numero_documento As Integer, ByVal numero_serie As Integer, ByVal Filtro As String) As DocumentoVenta_BE
        Return DocumentoVentaDAO.ObtenerCabecera_Documento(codigo_documento, numero_documento, numero_serie, Filtro)
    End Function

    ''' <summary>
    ''' No return type is declared, so the function returns Object and callers must convert the
    ''' value before using it as a specific type.
    ''' </summary>
    Public Shared Function ListaCBSerie(ByVal Flag_DocManual As String, ByVal Codigo_Documento As String)
        Return Documento_Caja_DAO.ListaCBSerie(Flag_DocManual, Codigo_Documento)
    End Function

    Public Shared Function ListaDetalleNotaCredito(ByVal idtransaccion As Integer) As DataTable
        Return DocumentoVentaDAO.ListaDetalleNotaCredito(idtransaccion)
    End Function

    ''' <summary>
    ''' The DataTable TB is passed as the same object reference, so any change
    ''' Documento_Caja_DAO.Anular makes to it is visible to the caller afterwards.
    ''' </summary>
    Public Shared Function anular(ByVal BE_Back As Documento_Caja_Historial_BE, ByVal Motivo_Anulacion As String, ByVal Codigo_Almacen As String, ByVal Codigo_Documento As String, ByVal Codigo_Movimiento As String, ByVal TB As DataTable) As Boolean
        Return Documento_Caja_DAO.Anular(BE_Back, Motivo_Anulacion, Codigo_Almacen, Codigo_Documento, Codigo_Movimiento, TB)
    End Function

    ''' <summary>
    ''' When flag_igual_padre is omitted its default is forwarded, so ObtenerCabecera(id) and
    ''' ObtenerCabecera(id, "") reach the DAO identically.
    ''' </summary>
    Public Shared Function ObtenerCabecera(ByVal idtransaccion As Integer, Optional flag_igual_padre As String = "") As DocumentoVenta_BE
        Return DocumentoVentaDAO.ObtenerCabecera(idtransaccion, flag_igual_padre)
    End Function

    Public Shared Function Listar_DocsNoCancelados(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.Listar_DocsNoCancelados(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function NuevoMovimiento(ByVal BE As Documento_Caja_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE) As Boolean
        Return Documento_Caja_DAO.NuevoMovimiento(BE, BE_Mov_CajaVenta)
    End Function

    ''' <summary>
    ''' Takes a DocumentoVenta_BE and calls DocumentoVentaDAO, while ListaTemporalGlosa reads
    ''' through Documento_Caja_DAO.
    ''' </summary>
    Public Shared Function NuevoTemporal(ByVal BE As DocumentoVenta_BE, ByVal GlosaReserva As String) As Boolean
        Return DocumentoVentaDAO.NuevoTemporal(BE, GlosaReserva)
    End Function

    Public Shared Function ListaTemporalGlosa() As DataTable
        Return Documento_Caja_DAO.ListaTemporalGlosa()
    End Function

    Public Shared Function ListarNoEnviados() As DataTable
        Return Documento_Caja_DAO.ListarNoEnviados()
    End Function

    Public Shared Function ListaCabecera(ByVal Codigo_Movimiento_Caja As Integer, ByVal Flag_Enviado As String, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.ListaCabecera(Codigo_Movimiento_Caja, Flag_Enviado, Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' All four keys are Strings, Serie included, unlike the Integer Serie taken by ObtenerCBNro.
    ''' </summary>
    Public Shared Function ContarRegistro_Serie(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Codigo_Documento As String, ByVal Serie As String) As Integer
        Return Documento_Caja_DAO.ContarRegistro_Serie(Codigo_Banco, Cuenta_Banco, Codigo_Documento, Serie)
    End Function

    Public Shared Function ListaCabecera_Documento(ByVal Codigo_Producto As String, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date, ByVal codigo_documento As String) As DataTable
        Return Documento_Caja_DAO.ListaCabecera_Documento(Codigo_Producto, Fecha_Incio, Fecha_Fin, codigo_documento)
    End Function

    Public Shared Function ListaCod_Mov_Caja_Fecha(ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.ListaCod_Mov_Caja_Fecha(Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaMovimiento_Caja(ByVal Codigo_Movimiento_Caja As Integer, ByVal Fecha_Incio As Date, ByVal Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.ListaMovimiento_Caja(Codigo_Movimiento_Caja, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaNotaCredito_Movimientos(ByVal Codigo_Movimiento_Caja As Integer) As DataTable
        Return Documento_Caja_DAO.ListaNotaCredito_Movimientos(Codigo_Movimiento_Caja)
    End Function

    Public Shared Function ListaNotaCredito_Cabecera(ByVal filtro As String) As DataTable
        Return Documento_Caja_DAO.ListaNotaCredito_Cabecera(filtro)
    End Function

    Public Shared Function Listar_CodMovCaja(ByVal Documento As String, ByVal Codigo_Documento As String, ByVal Flag_DocManual As String) As DataTable

        Return Documento_Caja_DAO.Listar_CodMovCaja(Documento, Codigo_Documento, Flag_DocManual)

    End Function

    Public Shared Function Actualiza_Reimpresion(ByVal BE_Back As Documento_Caja_Historial_BE) As Boolean

        Return Documento_Caja_DAO.Actualiza_Reimpresion(BE_Back)

    End Function

    ''' <summary>
    ''' Shares BE through BE_GiftPos with NuevoComercial, then takes only Amortizacion_Sep, and
    ''' returns String instead of Integer.
    ''' </summary>
    Public Shared Function NuevoComercialMF(ByVal BE As DocumentoVenta_BE, ByVal BE_Kardex As Kardex_BE, ByVal BE_Mov_CuentaBanco As Movimiento_Cuenta_Banco_BE, ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BE_GiftPos As Gift_Pos_BE, ByVal Amortizacion_Sep As Boolean) As String
        Return DocumentoVentaDAO.NuevoComercialMF(BE, BE_Kardex, BE_Mov_CuentaBanco, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, Amortizacion_Sep)
    End Function

    Public Shared Function traerMovimientosPorID(ByVal idtransaccion As Integer) As DataTable
        Return DocumentoVentaDAO.traerMovimientosPorID(idtransaccion)
    End Function

    ''' <summary>
    ''' Adding Fecha_Cobranza selects traerMovimientosPorIDCredito instead of traerMovimientosPorID.
    ''' </summary>
    Public Shared Function traerMovimientosPorIDCredito(ByVal idtransaccion As Integer, ByVal Fecha_Cobranza As Date) As DataTable
        Return DocumentoVentaDAO.traerMovimientosPorIDCredito(idtransaccion, Fecha_Cobranza)
    End Function


    Public Shared Function ObtenerAuditoria(ByVal idtransaccion As Integer) As DocumentoVenta_BE
        Return DocumentoVentaDAO.ObtenerAuditoria(idtransaccion)
    End Function

    ''' <summary>
    ''' Three Integers in a row go through by position, so their order at the call site must match
    ''' idPersona, ID, codigo_marca_sucursal.
    ''' </summary>
    Public Shared Function GrabarDescCumple(ByVal idPersona As Integer, ByVal ID As Integer, ByVal codigo_marca_sucursal As Integer) As Boolean
        Return DocumentoVentaDAO.GrabarDescCumple(idPersona, ID, codigo_marca_sucursal)
    End Function

    ''' <summary>
    ''' idtransaccion has no declared type, so it is Object and accepts any value; any conversion
    ''' happens in the DAO.
    ''' </summary>
    Public Shared Function Validar_Enviado_Sunat(ByVal idtransaccion) As DataTable
        Return DocumentoVentaDAO.Validar_Enviado_Sunat(idtransaccion)
    End Function

    ''' <summary>
    ''' Called without an argument, 0 is forwarded as idtransaccion; this method adds no handling of
    ''' its own for that value.
    ''' </summary>
    Public Shared Function Listar_Motivo(Optional ByVal idtransaccion As Integer = 0) As DataTable
        Return DocumentoVentaDAO.Listar_Motivo(idtransaccion)
    End Function
End Class
