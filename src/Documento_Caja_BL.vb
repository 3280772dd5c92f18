' Exposes cash-register document operations (lookups, creation, updates, credit notes, voids,
' reprint tracking and temporary entries) as Shared functions. Each one forwards its arguments
' unchanged to the Documento_Caja_DAO method of the same name and hands back that method's result.
' No state is kept between calls, and nothing is validated or caught here, so any exception from
' the data layer reaches the caller directly. Results keep the DAO's shape: DataTable for lists,
' Documento_Caja_BE for single headers, String or Boolean for writes, and a plain Object from
' ListaCBSerie.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Documento_Caja_BL
    ''' <summary>
    ''' Serie is a String here, while ObtenerCBNro takes the series as an Integer, so a caller
    ''' moving between the two must convert the value itself.
    ''' </summary>
    Public Shared Function Comprobar_Documento(Serie As String, Documento As String, Codigo_Documento As String) As String
        Return Documento_Caja_DAO.Comprobar_Documento(Serie, Documento, Codigo_Documento)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Movimiento_Caja As Integer) As DataTable
        Return Documento_Caja_DAO.Listar_Todos_Detalles(Codigo_Movimiento_Caja)
    End Function
    ''' <summary>
    ''' Unlike Listar_Todos_Detalles, which is keyed by Codigo_Movimiento_Caja, this lookup is keyed
    ''' only by the two reservation strings, which are passed through untouched.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Temporal(HoraReserva As String, GlosaReserva As String) As DataTable
        Return Documento_Caja_DAO.Listar_Todos_Detalles_Temporal(HoraReserva, GlosaReserva)
    End Function
    Public Shared Function Listar_Todos_Movimientos(Codigo_Movimiento_Caja As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.Listar_Todos_Movimientos(Codigo_Movimiento_Caja, Fecha_Incio, Fecha_Fin)
    End Function
    ''' <summary>
    ''' The document, its kardex record, its cash movement, the installment list, the gift entry and
    ''' the Amortizacion_Sep flag all go to the DAO in one call. The String the DAO returns comes
    ''' back as is, so whatever value it uses to report the new document or a failure reaches the
    ''' caller unchanged.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Documento_Caja_BE, ByVal BE_Kardex As Kardex_POS_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE _
                                 , ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE), ByVal BE_GiftPos As Gift_Pos_BE, ByVal Amortizacion_Sep As Boolean) As String
        Return Documento_Caja_DAO.Nuevo(BE, BE_Kardex, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas, BE_GiftPos, Amortizacion_Sep)
    End Function
    ''' <summary>
    ''' Takes a Documento_Caja_Historial_BE beside the updated document, the same type that Anular
    ''' and Actualiza_Reimpresion receive, and returns the DAO's Boolean without interpreting it.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Documento_Caja_BE, ByVal BE_Back As Documento_Caja_Historial_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE _
                                     , ByVal BE_Mov_CajaVenta_Cuotas As List(Of Movimiento_Caja_Venta_Cuotas_BE)) As Boolean
        Return Documento_Caja_DAO.Actualiza(BE, BE_Back, BE_Mov_CajaVenta, BE_Mov_CajaVenta_Cuotas)
    End Function
    ''' <summary>
    ''' flag_numerador_caja is forwarded as a String flag; NuevoNCManual is the variant that has no
    ''' such flag.
    ''' </summary>
    Public Shared Function NuevoNotaCredito(ByVal BE As Documento_Caja_BE, ByVal flag_numerador_caja As String, ByVal BE_Kardex As Kardex_POS_BE) As String
        Return Documento_Caja_DAO.NuevoNotaCredito(BE, flag_numerador_caja, BE_Kardex)
    End Function
    Public Shared Function NuevoNCManual(ByVal BE As Documento_Caja_BE, ByVal BE_Kardex As Kardex_POS_BE) As String
        Return Documento_Caja_DAO.NuevoNCManual(BE, BE_Kardex)
    End Function
    Public Shared Function ObtenerCBSerie(Flag_DocManual As String, Codigo_Documento As String) As Documento_Caja_BE
        Return Documento_Caja_DAO.ObtenerCBSerie(Flag_DocManual, Codigo_Documento)
    End Function
    ''' <summary>
    ''' Needs the same manual flag and document code as ObtenerCBSerie, plus the series as an
    ''' Integer.
    ''' </summary>
    Public Shared Function ObtenerCBNro(Serie As Integer, Flag_DocManual As String, Codigo_Documento As String) As Documento_Caja_BE
        Return Documento_Caja_DAO.ObtenerCBNro(Serie, Flag_DocManual, Codigo_Documento)
    End Function
    Public Shared Function ObtenerCabecera_Documento(Documento As String, Codigo_Documento As String, Flag_DocManual As String, Filtro As String) As Documento_Caja_BE
        Return Documento_Caja_DAO.ObtenerCabecera_Documento(Documento, Codigo_Documento, Flag_DocManual, Filtro)
    End Function
    ''' <summary>
    ''' Declared As Object rather than DataTable, so callers must cast the result to whatever type
    ''' the DAO actually produces before using it.
    ''' </summary>
    Public Shared Function ListaCBSerie(Flag_DocManual As String, Codigo_Documento As String) As Object
        Return Documento_Caja_DAO.ListaCBSerie(Flag_DocManual, Codigo_Documento)
    End Function
    Public Shared Function ListaDetalleNotaCredito(Codigo_Movimiento_Caja As Integer) As DataTable
        Return Documento_Caja_DAO.ListaDetalleNotaCredito(Codigo_Movimiento_Caja)
    End Function
    ''' <summary>
    ''' Everything needed to void a document goes in one call: the history record, the reason text,
    ''' the warehouse, document and movement codes, and the DataTable TB. Codigo_Movimiento is a
    ''' String here, while other methods take Codigo_Movimiento_Caja as an Integer.
    ''' </summary>
    Public Shared Function Anular(ByVal BE_Back As Documento_Caja_Historial_BE, Motivo_Anulacion As String, Codigo_Almacen As String, Codigo_Documento As String _
                                  , Codigo_Movimiento As String, TB As DataTable) As Boolean
        Return Documento_Caja_DAO.Anular(BE_Back, Motivo_Anulacion, Codigo_Almacen, Codigo_Documento, Codigo_Movimiento, TB)
    End Function
    Public Shared Function ObtenerCabecera(Codigo_Movimiento_Caja As Integer) As Documento_Caja_BE
        Return Documento_Caja_DAO.ObtenerCabecera(Codigo_Movimiento_Caja)
    End Function
    Public Shared Function Listar_DocsNoCancelados(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.Listar_DocsNoCancelados(Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function NuevoMovimiento(ByVal BE As Documento_Caja_BE, ByVal BE_Mov_CajaVenta As Movimiento_Caja_Venta_BE) As Boolean
        Return Documento_Caja_DAO.NuevoMovimiento(BE, BE_Mov_CajaVenta)
    End Function
    Public Shared Function NuevoTemporal(ByVal BE As Documento_Caja_BE, GlosaReserva As String) As Boolean
        Return Documento_Caja_DAO.NuevoTemporal(BE, GlosaReserva)
    End Function
    ''' <summary>
    ''' Called without parentheses, which Visual Basic allows for a parameterless function; the
    ''' DataTable comes straight from the DAO.
    ''' </summary>
    Public Shared Function ListaTemporalGlosa() As DataTable
        Return Documento_Caja_DAO.ListaTemporalGlosa
    End Function
    Public Shared Function ListarNoEnviados() As DataTable
        Return Documento_Caja_DAO.ListarNoEnviados
    End Function
    ''' <summary>
    ''' Flag_Enviado is a String filter passed through as given, together with the movement code and
    ''' the date range.
    ''' </summary>
    Public Shared Function ListaCabecera(Codigo_Movimiento_Caja As Integer, Flag_Enviado As String _
                                         , Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Documento_Caja_DAO.ListaCabecera(Codigo_Movimiento_Caja, Flag_Enviado, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function ContarRegistro_Serie(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Documento As String, Serie As String) As Integer
        Return Documento_Caja_DAO.ContarRegistro_Serie(Codigo_Banco, Cuenta_Banco, Codigo_Documento, Serie)
    End Function
    ''' <summary>
    ''' The parameter order differs from the other date-range lists: product code first and document
    ''' code last, matching the DAO call position for position.
    ''' </summary>
    Public Shared Function ListaCabecera_Documento(Codigo_Producto As String _
                                                           , Fecha_Incio As Date, Fecha_Fin As Date, codigo_documento As String) As DataTable
        Return Documento_Caja_DAO.ListaCabecera_Documento(Codigo_Producto, Fecha_Incio, Fecha_Fin, codigo_documento)

    End Function
    Public Shared Function ListaCod_Mov_Caja_Fecha(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable

        Return Documento_Caja_DAO.ListaCod_Mov_Caja_Fecha(Fecha_Incio, Fecha_Fin)

    End Function
    Public Shared Function ListaMovimiento_Caja(Codigo_Movimiento_Caja As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable

        Return Documento_Caja_DAO.ListaMovimiento_Caja(Codigo_Movimiento_Caja, Fecha_Incio, Fecha_Fin)

    End Function
    Public Shared Function ListaNotaCredito_Movimientos(Codigo_Movimiento_Caja As Integer) As DataTable
        Return Documento_Caja_DAO.ListaNotaCredito_Movimientos(Codigo_Movimiento_Caja)
    End Function
    Public Shared Function ListaNotaCredito_Cabecera(filtro As String) As DataTable
        Return Documento_Caja_DAO.ListaNotaCredito_Cabecera(filtro)
    End Function
    Public Shared Function Listar_CodMovCaja(Documento As String, Codigo_Documento As String, Flag_DocManual As String) As DataTable
        Return Documento_Caja_DAO.Listar_CodMovCaja(Documento, Codigo_Documento, Flag_DocManual)
    End Function
    ''' <summary>
    ''' Only the history entity is passed, and the DAO's Boolean result is returned unchanged.
    ''' </summary>
    Public Shared Function Actualiza_Reimpresion(ByVal BE_Back As Documento_Caja_Historial_BE) As Boolean
        Return Documento_Caja_DAO.Actualiza_Reimpresion(BE_Back)
    End Function
End Class
