' Forwards head-office cash-document operations to Documento_Caja_Sede_Central_DAO, with one
' Shared function per DAO method and arguments and results passed through unchanged. Every method
' takes a Con string as its last argument and hands it on, so the caller chooses the Con value for
' each call and nothing here keeps it. Lists come back as DataTable, headers as
' Documento_Caja_Sede_Central_BE, writes as Boolean, and ListaCBSerie as Object.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Documento_Caja_Sede_Central_BL
    ''' <summary>
    ''' Looks a header up by series and number as Integers plus the POS document code, the manual
    ''' flag and Codigo_Movimiento_Caja, whereas ObtenerCabecera needs only Codigo_Transaccion.
    ''' </summary>
    Public Shared Function ObtenerCabecera_Documento(Numero_Serie As Integer, Numero_Documento As Integer _
                                                     , Codigo_Documento_Pos As String, Flag_Pos_Manual As String _
                                                     , Codigo_Movimiento_Caja As Integer _
                                                     , Con As String) As Documento_Caja_Sede_Central_BE

        Return Documento_Caja_Sede_Central_DAO.ObtenerCabecera_Documento(Numero_Serie, Numero_Documento _
                                                                         , Codigo_Documento_Pos, Flag_Pos_Manual, Codigo_Movimiento_Caja, Con)

    End Function
    Public Shared Function ObtenerCabecera(Codigo_Transaccion As Integer, Con As String) As Documento_Caja_Sede_Central_BE

        Return Documento_Caja_Sede_Central_DAO.ObtenerCabecera(Codigo_Transaccion, Con)

    End Function
    ''' <summary>
    ''' Flag_Central is a String passed first, ahead of the entity and the kardex record; Actualiza
    ''' takes the same flag and adds Nro_Items.
    ''' </summary>
    Public Shared Function Nuevo(ByVal Flag_Central As String, ByVal BE As Documento_Caja_Sede_Central_BE _
                                 , ByVal BE_Kardex As Kardex_POS_BE, Con As String) As Boolean

        Return Documento_Caja_Sede_Central_DAO.Nuevo(Flag_Central, BE, BE_Kardex, Con)

    End Function
    Public Shared Function Actualiza(ByVal Flag_Central As String, ByVal BE As Documento_Caja_Sede_Central_BE _
                                     , ByVal Nro_Items As Integer, ByVal BE_Kardex As Kardex_POS_BE, Con As String) As Boolean

        Return Documento_Caja_Sede_Central_DAO.Actualiza(Flag_Central, BE, Nro_Items, BE_Kardex, Con)

    End Function

    ''' <summary>
    ''' NuevoMovimiento and NuevoMovimiento_Venta have identical signatures (document,
    ''' Cierre_Caja_BE, Con) and differ only in which DAO method they reach, so a call site must
    ''' pick between them by name.
    ''' </summary>
    Public Shared Function NuevoMovimiento(ByVal BE As Documento_Caja_Sede_Central_BE, ByVal BECierreCaja As Cierre_Caja_BE, Con As String) As Boolean
        Return Documento_Caja_Sede_Central_DAO.NuevoMovimiento(BE, BECierreCaja, Con)
    End Function
    ''' <summary>
    ''' Returns Object rather than a typed result, so callers must cast it before use.
    ''' </summary>
    Public Shared Function ListaCBSerie(Flag_DocManual As String, Codigo_Documento As String, Con As String) As Object
        Return Documento_Caja_Sede_Central_DAO.ListaCBSerie(Flag_DocManual, Codigo_Documento, Con)
    End Function

    ''' <summary>
    ''' The parameter codigo_documneto, spelled as it stands, is simply forwarded as the DAO's first
    ''' argument.
    ''' </summary>
    Public Shared Function ListaCabecera_Documento(codigo_documneto As String, Fecha_Incio As Date, Fecha_Fin As Date, Con As String) As DataTable
        Return Documento_Caja_Sede_Central_DAO.ListaCabecera_Documento(codigo_documneto, Fecha_Incio, Fecha_Fin, Con)
    End Function
    Public Shared Function ListaNotaCredito_Cabecera(Con As String) As DataTable
        Return Documento_Caja_Sede_Central_DAO.ListaNotaCredito_Cabecera(Con)
    End Function
    Public Shared Function ListaNotaCredito_Movimientos(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return Documento_Caja_Sede_Central_DAO.ListaNotaCredito_Movimientos(Codigo_Transaccion, Con)
    End Function

    Public Shared Function NuevoMovimiento_Venta(ByVal BE As Documento_Caja_Sede_Central_BE, ByVal BECierreCaja As Cierre_Caja_BE, Con As String) As Boolean
        Return Documento_Caja_Sede_Central_DAO.NuevoMovimiento_Venta(BE, BECierreCaja, Con)
    End Function
    Public Shared Function ListaDetalleNotaCredito(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return Documento_Caja_Sede_Central_DAO.ListaDetalleNotaCredito(Codigo_Transaccion, Con)
    End Function
    Public Shared Function ListaDetalle(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return Documento_Caja_Sede_Central_DAO.ListaDetalle(Codigo_Transaccion, Con)
    End Function
    Public Shared Function ListaMovimiento(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return Documento_Caja_Sede_Central_DAO.ListaMovimiento(Codigo_Transaccion, Con)
    End Function

End Class
