' Forwards bank-transfer operations to Transferencia_Banco_DAO, keyed by the Integer
' Codigo_Transferencia. Each function returns the DAO's result unchanged. Creating and updating a
' transfer take two bank-movement entities and a voucher together in one call.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Transferencia_Banco_BL
    Public Shared Function Listar_Todos(ByVal Anio As Integer, ByVal Mes As Integer) As DataTable
        Return Transferencia_Banco_DAO.Listar_Todos(Anio, Mes)
    End Function
    Public Shared Function Nuevo(ByVal BE As Transferencia_Banco_BE, _
                                   ByVal BE_Mov_Cta_Bco_I As Movimiento_Cuenta_Banco_BE, _
                                      ByVal BE_Mov_Cta_Bco_E As Movimiento_Cuenta_Banco_BE, _
                                        ByVal Be_Vou As Voucher_BE) As Integer

        Return Transferencia_Banco_DAO.Nuevo(BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, Be_Vou)
    End Function
    Public Shared Function Obtener(ByVal Codigo_Transferencia As Integer) As Transferencia_Banco_BE
        Return Transferencia_Banco_DAO.Obtener(Codigo_Transferencia)
    End Function
    ''' <summary>
    ''' Same four arguments and order as Nuevo.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Transferencia_Banco_BE, _
                                       ByVal BE_Mov_Cta_Bco_I As Movimiento_Cuenta_Banco_BE, _
                                          ByVal BE_Mov_Cta_Bco_E As Movimiento_Cuenta_Banco_BE, _
                                            ByVal Be_Vou As Voucher_BE) As Boolean

        Return Transferencia_Banco_DAO.Actualiza(BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, Be_Vou)
    End Function
    ''' <summary>
    ''' Needs the transfer's IdVoucher as well as its code.
    ''' </summary>
    Public Shared Function Elimina(ByVal Codigo_Transferencia As Integer, _
                                                         ByVal IdVoucher As Integer) As Boolean

        Return Transferencia_Banco_DAO.Elimina(Codigo_Transferencia, IdVoucher)
    End Function
    Public Shared Function Contabiliza(ByVal Codigo_Transferencia As Integer, _
                                                           ByVal IdAuditoria As Integer, _
                                                              ByVal Be_Vou As Voucher_BE) As Boolean
        Return Transferencia_Banco_DAO.Contabiliza(Codigo_Transferencia, IdAuditoria, Be_Vou)
    End Function
    ''' <summary>
    ''' Takes the new Fecha and Glosa with the voucher ids and entity. Like the other Cambio_Periodo
    ''' functions, it passes everything on in one call.
    ''' </summary>
    Public Shared Function Cambio_Periodo(ByVal Codigo_Transferencia As Integer, _
                                                               ByVal IdAuditoria As Integer, _
                                                                    ByVal IdVoucher As Integer, _
                                                                         ByVal IdAuditoria_Vou As Integer, _
                                                                              ByVal Be_Vou As Voucher_BE, _
                                                                                 ByVal Fecha As Date, _
                                                                                    ByVal Glosa As String) As Boolean
        Return Transferencia_Banco_DAO.Cambio_Periodo(Codigo_Transferencia, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa)
    End Function
End Class
