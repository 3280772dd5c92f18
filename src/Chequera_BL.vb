' Forwards every cheque-book request to Chequera_DAO. Each Shared function calls the DAO function
' with the same name, passes its arguments in the same order, and returns the DAO's result
' unchanged. This layer adds no checks, defaults or conversions. Operations on a single cheque
' identify it by Codigo_Banco, Cuenta_Banco, Secuencia and Cheque. Predetermina and Elimina stop
' at Codigo_Banco, Cuenta_Banco and Secuencia. The class keeps no state, so calls can come in any
' order, and any validation has to happen in the caller or in the DAO.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

''' <summary>
''' Every member is Shared and the class has no fields, so callers use it without an instance and
''' nothing carries over between calls.
''' </summary>
Public Class Chequera_BL
    ''' <summary>
    ''' Takes no filter, so this layer cannot narrow the header list; the caller gets the DAO's
    ''' DataTable exactly as returned.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Chequera_DAO.Listar_Todos_Cabecera()
    End Function
    ''' <summary>
    ''' Filtro is not trimmed or checked here, so an empty string or Nothing reaches the DAO exactly
    ''' as the caller gave it.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Filtro As String) As DataTable
        Return Chequera_DAO.Listar_Todos_Detalles(Filtro)
    End Function
    ''' <summary>
    ''' Narrows the listing to the items of one cheque using the full four-part key; an unknown key
    ''' yields whatever the DAO returns for it, since nothing here tests the result.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles_Items(ByVal Codigo_Banco As String, _
                                                     ByVal Cuenta_Banco As String, _
                                                           ByVal Secuencia As Integer, _
                                                                ByVal Cheque As Integer) As DataTable
        Return Chequera_DAO.Listar_Todos_Detalles_Items(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function
    ''' <summary>
    ''' This function and Contar_Registro_A_Rendir have identical signatures and differ only in
    ''' which DAO count they call. Calling the wrong one still compiles, so check the name when
    ''' changing a caller.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Banco As String, _
                                              ByVal Cuenta_Banco As String, _
                                                  ByVal Secuencia As Integer, _
                                                     ByVal Cheque As Integer) As Integer
        Return Chequera_DAO.Contar_Registro(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function
    ''' <summary>
    ''' Returns the DAO's Integer untouched; a zero count is passed back like any other value.
    ''' </summary>
    Public Shared Function Contar_Registro_A_Rendir(ByVal Codigo_Banco As String, _
                                          ByVal Cuenta_Banco As String, _
                                              ByVal Secuencia As Integer, _
                                                 ByVal Cheque As Integer) As Integer
        Return Chequera_DAO.Contar_Registro_A_Rendir(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function
    ''' <summary>
    ''' Returns Boolean, while Nuevo_Detalles returns an Integer, so callers cannot treat the two
    ''' results the same way.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Chequera_BE) As Boolean
        Return Chequera_DAO.Nuevo(BE)
    End Function
    ''' <summary>
    ''' Takes the detail entity together with its related bank movement, provision movements,
    ''' voucher, provisions, document movements and a second list of bank movements. All seven go to
    ''' the DAO in a single call, and the Integer it returns is handed back as is.
    ''' </summary>
    Public Shared Function Nuevo_Detalles(ByVal BE As Chequera_BE.DetalleBE,
                                          ByVal BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE,
                                          ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE),
                                          ByVal Be_Vou As Voucher_BE,
                                          ByVal BE_Prov As List(Of Provision_BE),
                                          ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE),
                                          ByVal BE_CtaBcoMov_I As List(Of Movimiento_Cuenta_Banco_BE)) As Integer
        ' Arguments are matched by position, so this order must stay aligned with the DAO's
        ' parameter list. The single movement and the movement list have different types, so a
        ' swap between those two would not compile.
        Return Chequera_DAO.Nuevo_Detalles(BE,
                                           BE_CtaBcoMov,
                                           BE_Prov_Mov,
                                           Be_Vou,
                                           BE_Prov,
                                           BE_Doc_Mov,
                                           BE_CtaBcoMov_I)   '<--- llamamos a metodo DAO no al de BE
    End Function
    ''' <summary>
    ''' Returns a DetalleBE for the four-part key; what comes back for a key with no match is
    ''' decided by the DAO and passed through unchanged.
    ''' </summary>
    Public Shared Function Obtener_Detalles(ByVal Codigo_Banco As String, _
                                                      ByVal Cuenta_Banco As String, _
                                                            ByVal Secuencia As Integer, _
                                                                  ByVal Cheque As Integer) As Chequera_BE.DetalleBE
        Return Chequera_DAO.Obtener_Detalles(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function
    ''' <summary>
    ''' Works from the filter string alone and returns a Decimal, unlike Obener_Partida, which needs
    ''' the full cheque key and returns a String.
    ''' </summary>
    Public Shared Function Obener_Importe(ByVal Filtro As String) As Decimal
        Return Chequera_DAO.Obener_Importe(Filtro)
    End Function
    Public Shared Function Obener_Partida(ByVal Codigo_Banco As String, _
                                             ByVal Cuenta_Banco As String, _
                                                   ByVal Secuencia As Integer, _
                                                        ByVal Cheque As Integer) As String
        Return Chequera_DAO.Obener_Partida(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function
    ''' <summary>
    ''' Takes no Cheque number, so it works at the level of a bank, account and sequence;
    ''' IdAuditoria is passed along with that key.
    ''' </summary>
    Public Shared Function Predetermina(ByVal Codigo_Banco As String, _
                                        ByVal Cuenta_Banco As String, _
                                             ByVal Secuencia As Integer, _
                                                ByVal IdAuditoria As Integer) As Boolean
        Return Chequera_DAO.Predetermina(Codigo_Banco, Cuenta_Banco, Secuencia, IdAuditoria)
    End Function
    ''' <summary>
    ''' Takes the same seven arguments, in the same order, as Nuevo_Detalles but returns Boolean.
    ''' Any change to one signature usually needs the same change in the other and in the matching
    ''' DAO functions.
    ''' </summary>
    Public Shared Function Actualiza_Detalles(ByVal BE As Chequera_BE.DetalleBE, _
                                                  ByVal BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, _
                                                      ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), _
                                                          ByVal Be_Vou As Voucher_BE,
                                                              ByVal BE_Prov As List(Of Provision_BE),
                                                                  ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE),
                                                                      ByVal BE_CtaBcoMov_I As List(Of Movimiento_Cuenta_Banco_BE)) As Boolean
        Return Chequera_DAO.Actualiza_Detalles(BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov, BE_CtaBcoMov_I)
    End Function
    ''' <summary>
    ''' Takes only the three-part key and, unlike Predetermina and Anula_Detalles, no IdAuditoria.
    ''' </summary>
    Public Shared Function Elimina(ByVal Codigo_Banco As String, _
                                         ByVal Cuenta_Banco As String, _
                                              ByVal Secuencia As Integer) As Boolean

        Return Chequera_DAO.Elimina(Codigo_Banco, Cuenta_Banco, Secuencia)
    End Function
    ''' <summary>
    ''' IdAuditoria, Movimiento, IdAuditoria_CtaBco, IdVoucher and IdAuditoria_Vou are all Integer.
    ''' Passing them in the wrong order still compiles, so keep them in the declared order.
    ''' </summary>
    Public Shared Function Anula_Detalles(ByVal Codigo_Banco As String, _
                                           ByVal Cuenta_Banco As String, _
                                               ByVal Secuencia As Integer, _
                                                  ByVal Cheque As Integer, _
                                                      ByVal IdAuditoria As Integer, _
                                                          ByVal Movimiento As Integer, _
                                                               ByVal IdAuditoria_CtaBco As Integer, _
                                                                   ByVal IdVoucher As Integer, _
                                                                        ByVal IdAuditoria_Vou As Integer) As Boolean

        Return Chequera_DAO.Anula_Detalles(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, Movimiento, IdAuditoria_CtaBco, IdVoucher, IdAuditoria_Vou)
    End Function
    ''' <summary>
    ''' Firma, Entrega and Cobro each take a date and a set of rows, while their Quita_ counterparts
    ''' take only rows. The array is a reference type, so the DAO receives the caller's own DataRow
    ''' objects.
    ''' </summary>
    Public Shared Function Firma(ByVal Fecha As Date, _
                                    ByVal Filas() As DataRow) As Boolean
        Return Chequera_DAO.Firma(Fecha, Filas)
    End Function

    ''' <summary>
    ''' Has no date parameter, so the only input is the rows it is given.
    ''' </summary>
    Public Shared Function Quita_Firma(ByVal Filas() As DataRow) As Boolean
        Return Chequera_DAO.Quita_Firma(Filas)
    End Function
    ''' <summary>
    ''' Same shape as Firma, with Fecha first and the rows second.
    ''' </summary>
    Public Shared Function Entrega(ByVal Fecha As Date, _
                                    ByVal Filas() As DataRow) As Boolean
        Return Chequera_DAO.Entrega(Fecha, Filas)
    End Function
    ''' <summary>
    ''' Paired with Entrega; it takes only the rows.
    ''' </summary>
    Public Shared Function Quita_Entrega(ByVal Filas() As DataRow) As Boolean
        Return Chequera_DAO.Quita_Entrega(Filas)
    End Function
    ''' <summary>
    ''' Same shape as Firma and Entrega; only the DAO target differs.
    ''' </summary>
    Public Shared Function Cobro(ByVal Fecha As Date, _
                                   ByVal Filas() As DataRow) As Boolean
        Return Chequera_DAO.Cobro(Fecha, Filas)
    End Function
    ''' <summary>
    ''' Paired with Cobro; it takes only the rows.
    ''' </summary>
    Public Shared Function Quita_Cobro(ByVal Filas() As DataRow) As Boolean
        Return Chequera_DAO.Quita_Cobro(Filas)
    End Function
    ''' <summary>
    ''' Adds a voucher entity and a Codigo_Estado string to the cheque key and IdAuditoria. The
    ''' state string is passed on without any check of its value.
    ''' </summary>
    Public Shared Function Contabiliza(ByVal Codigo_Banco As String,
                                         ByVal Cuenta_Banco As String,
                                              ByVal Secuencia As Integer,
                                                 ByVal Cheque As Integer,
                                                    ByVal IdAuditoria As Integer,
                                                       ByVal Be_Vou As Voucher_BE,
                                                           ByVal Codigo_Estado As String) As Boolean
        Return Chequera_DAO.Contabiliza(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, Be_Vou, Codigo_Estado)

    End Function
    ''' <summary>
    ''' Declared As Object rather than a typed result, so callers must cast to whatever the DAO
    ''' actually returns.
    ''' </summary>
    Public Shared Function Lista_CB_Cabecera() As Object
        Return Chequera_DAO.Lista_CB_Cabecera()
    End Function
    ''' <summary>
    ''' Also returns Object; it narrows the list by bank code and account only.
    ''' </summary>
    Public Shared Function Lista_CB_Detalles(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String) As Object
        Return Chequera_DAO.Lista_CB_Detalles(Codigo_Banco, Cuenta_Banco)
    End Function
    ''' <summary>
    ''' Takes thirteen arguments. Item picks a line within the cheque, and Cuenta, Partida and
    ''' Centro_Costo are adjacent or nearby strings, so a swap among them compiles without warning.
    ''' </summary>
    Public Shared Function Cambio_Cuenta_Partida_Concepto(ByVal Codigo_Banco As String, _
                                                          ByVal Cuenta_Banco As String, _
                                                             ByVal Secuencia As Integer, _
                                                             ByVal Cheque As Integer, _
                                                           ByVal IdAuditoria As Integer, _
                                                              ByVal Item As Integer, _
                                                                  ByVal Cuenta As String, _
                                                                      ByVal Partida As String, _
                                                                          ByVal Codigo_Concepto As Integer, _
                                                                             ByVal Centro_Costo As String, _
                                                                              ByVal IdAnexo As Integer, _
                                                                                 ByVal Be_Vou As Voucher_BE, _
                                                                                  ByVal Codigo_Estado As String) As Boolean
        Return Chequera_DAO.Cambio_Cuenta_Partida_Concepto(Codigo_Banco, _
                                                           Cuenta_Banco, _
                                                           Secuencia, _
                                                           Cheque, _
                                                           IdAuditoria, _
                                                           Item, _
                                                           Cuenta, _
                                                           Partida, _
                                                           Codigo_Concepto, _
                                                           Centro_Costo, _
                                                           IdAnexo, _
                                                           Be_Vou, _
                                                           Codigo_Estado)
    End Function
    ''' <summary>
    ''' Receives the voucher ids, the voucher entity, a new Fecha and a Glosa, and hands all of them
    ''' to the DAO in one call.
    ''' </summary>
    Public Shared Function Cambio_Periodo(ByVal Codigo_Banco As String, _
                                                           ByVal Cuenta_Banco As String, _
                                                            ByVal Secuencia As Integer, _
                                                               ByVal Cheque As Integer, _
                                                               ByVal IdAuditoria As Integer, _
                                                                ByVal IdVoucher As Integer, _
                                                                    ByVal IdAuditoria_Vou As Integer, _
                                                                       ByVal Be_Vou As Voucher_BE, _
                                                                          ByVal Fecha As Date, _
                                                                      ByVal Glosa As String, _
                                                                  ByVal Codigo_Estado As String) As Boolean
        Return Chequera_DAO.Cambio_Periodo(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa, Codigo_Estado)
    End Function
    ''' <summary>
    ''' Returns a String built by the DAO for the given cheque; this layer does not inspect or
    ''' change it.
    ''' </summary>
    Public Shared Function Generar_Pago_Detraccion(ByVal Codigo_Banco As String, _
                                                          ByVal Cuenta_Banco As String, _
                                                            ByVal Secuencia As Integer, _
                                                               ByVal Cheque As Integer) As String
        Return Chequera_DAO.Generar_Pago_Detraccion(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function
    ''' <summary>
    ''' Takes IdVoucher but, unlike Anula_Detalles, has no Movimiento, IdAuditoria_CtaBco or
    ''' IdAuditoria_Vou arguments.
    ''' </summary>
    Public Shared Function ReActiva_Detalles(ByVal Codigo_Banco As String, _
                                           ByVal Cuenta_Banco As String, _
                                               ByVal Secuencia As Integer, _
                                                  ByVal Cheque As Integer, _
                                                      ByVal IdAuditoria As Integer, _
                                                                   ByVal IdVoucher As Integer) As Boolean
        Return Chequera_DAO.ReActiva_Detalles(Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, IdVoucher)
    End Function
End Class
