' Forwards requests for bank-and-cash detail records to Detalle_Caja_Banco_DAO. Each function
' passes its arguments through in order and returns the DAO's value unchanged. A record is keyed
' by Codigo_Banco, Cuenta_Banco and Cheque, without the Secuencia that Chequera_BL also uses. The
' class has no state or checks of its own.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Detalle_Caja_Banco_BL
    ''' <summary>
    ''' Passes the date range and filter on as given. Nothing here checks that Fecha_Inicio is on or
    ''' before Fecha_Fin, so a reversed range reaches the DAO as is.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As Date, _
                                                     ByVal Fecha_Fin As Date, _
                                                         ByVal Filtro As String) As DataTable

        Return Detalle_Caja_Banco_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    ''' <summary>
    ''' Lists the detail lines for one record using the three-part key.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Banco As String, _
                                                 ByVal Cuenta_Banco As String, _
                                                      ByVal Cheque As Integer) As DataTable
        Return Detalle_Caja_Banco_DAO.Listar_Todos_Detalles(Codigo_Banco, Cuenta_Banco, Cheque)
    End Function
    ''' <summary>
    ''' Takes the record entity plus its bank movement, provision movements, voucher, provisions and
    ''' document movements, six arguments in all, and sends them to the DAO in a single call. It
    ''' returns the DAO's Integer. Unlike Chequera_BL.Nuevo_Detalles, there is no second list of
    ''' bank movements.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Detalle_Caja_Banco_BE, _
                                     ByVal BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, _
                                         ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), _
                                             ByVal Be_Vou As Voucher_BE, _
                                                 ByVal BE_Prov As List(Of Provision_BE), _
                                                     ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return Detalle_Caja_Banco_DAO.Nuevo(BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function
    ''' <summary>
    ''' Returns the record entity for the key; a missing key produces whatever the DAO returns.
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Banco As String, _
                                        ByVal Cuenta_Banco As String, _
                                             ByVal Cheque As Integer) As Detalle_Caja_Banco_BE
        Return Detalle_Caja_Banco_DAO.Obtener(Codigo_Banco, Cuenta_Banco, Cheque)
    End Function
    ''' <summary>
    ''' Takes the same six arguments as Nuevo, in the same order, but returns Boolean, so keep the
    ''' two signatures aligned.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Detalle_Caja_Banco_BE, _
                                         ByVal BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, _
                                             ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), _
                                                 ByVal Be_Vou As Voucher_BE,
                                                     ByVal BE_Prov As List(Of Provision_BE),
                                                         ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Detalle_Caja_Banco_DAO.Actualiza(BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function
    ''' <summary>
    ''' The five Integer ids after Cheque share one type, so a wrong order compiles; keep them in
    ''' the declared order.
    ''' </summary>
    Public Shared Function Anula(ByVal Codigo_Banco As String, _
                                     ByVal Cuenta_Banco As String, _
                                         ByVal Cheque As Integer, _
                                             ByVal IdAuditoria As Integer, _
                                                 ByVal Movimiento_Cuenta As Integer, _
                                                   ByVal IdAuditoria_CtaBco As Integer, _
                                                       ByVal IdVoucher As Integer, _
                                                           ByVal IdAuditoria_Vou As Integer) As Boolean

        Return Detalle_Caja_Banco_DAO.Anula(Codigo_Banco, Cuenta_Banco, Cheque, IdAuditoria, Movimiento_Cuenta, IdAuditoria_CtaBco, IdVoucher, IdAuditoria_Vou)
    End Function
    ''' <summary>
    ''' Carries the new Fecha and Glosa together with the voucher entity and ids; Codigo_Estado is
    ''' passed on unchecked.
    ''' </summary>
    Public Shared Function Cambio_Periodo(ByVal Codigo_Banco As String, _
                                                          ByVal Cuenta_Banco As String, _
                                                              ByVal Cheque As Integer, _
                                                               ByVal IdAuditoria As Integer, _
                                                                    ByVal IdVoucher As Integer, _
                                                                       ByVal IdAuditoria_Vou As Integer, _
                                                                          ByVal Be_Vou As Voucher_BE, _
                                                                         ByVal Fecha As Date, _
                                                                     ByVal Glosa As String, _
                                                                  ByVal Codigo_Estado As String) As Boolean
        Return Detalle_Caja_Banco_DAO.Cambio_Periodo(Codigo_Banco, Cuenta_Banco, Cheque, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa, Codigo_Estado)
    End Function
End Class
