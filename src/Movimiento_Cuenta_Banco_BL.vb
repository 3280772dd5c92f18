' Forwards bank-account movement operations to Movimiento_Cuenta_Banco_DAO. A movement is keyed by
' Codigo_Banco, Cuenta_Banco and Movimiento. Each function returns the DAO's result unchanged. The
' exception to pure pass-through is Nuevo, which fixes the DAO's last argument to Nothing. No
' state is kept here.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Movimiento_Cuenta_Banco_BL
    ''' <summary>
    ''' All eight filters go to the DAO as given. Nothing here decides whether the date range or the
    ''' Anio/Mes pair takes precedence, and Ingreso_Egreso is not checked.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As Date, _
                                                    ByVal Fecha_Fin As Date, _
                                                        ByVal Anio As Integer, _
                                                           ByVal Mes As Integer, _
                                                             ByVal Codigo_Banco As String, _
                                                                ByVal Cuenta_Banco As String, _
                                                                   ByVal Ingreso_Egreso As String, _
                                                                      ByVal Filtro As String) As DataTable
        Return Movimiento_Cuenta_Banco_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Anio, Mes, Codigo_Banco, Cuenta_Banco, Ingreso_Egreso, Filtro)
    End Function
    Public Shared Function Listar_Todos_Detalles(ByVal Codigo_Banco As String, _
                                                    ByVal Cuenta_Banco As String, _
                                                        ByVal Movimiento As Integer) As DataTable
        Return Movimiento_Cuenta_Banco_DAO.Listar_Todos_Detalles(Codigo_Banco, Cuenta_Banco, Movimiento)
    End Function
    ''' <summary>
    ''' Counts by bank, account and a free filter string rather than by a movement number.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Banco As String, _
                                             ByVal Cuenta_Banco As String, _
                                                ByVal Filtro As String) As Integer
        Return Movimiento_Cuenta_Banco_DAO.Contar_Registro(Codigo_Banco, Cuenta_Banco, Filtro)
    End Function
    ''' <summary>
    ''' The DAO's fourth argument is always Nothing here, so callers of this layer cannot supply it.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Movimiento_Cuenta_Banco_BE, _
                                   ByVal Be_Vou As Voucher_BE, _
                                       ByVal BEVentas As DocumentoVenta_BE) As Integer
        Return Movimiento_Cuenta_Banco_DAO.Nuevo(BE, Be_Vou, BEVentas, Nothing)
    End Function
    ''' <summary>
    ''' Returns the Integer IdAuditoria for a movement key.
    ''' </summary>
    Public Shared Function Obtener_IdAuditoria(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Movimiento As Integer) As Integer
        Return Movimiento_Cuenta_Banco_DAO.Obtener_IdAuditoria(Codigo_Banco, Cuenta_Banco, Movimiento)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Movimiento As Integer) As Movimiento_Cuenta_Banco_BE
        Return Movimiento_Cuenta_Banco_DAO.Obtener_Cabecera(Codigo_Banco, Cuenta_Banco, Movimiento)
    End Function
    Public Shared Function Actualiza(ByVal BE As Movimiento_Cuenta_Banco_BE, _
                                         ByVal Be_Vou As Voucher_BE) As Boolean
        Return Movimiento_Cuenta_Banco_DAO.Actualiza(BE, Be_Vou)
    End Function
    ''' <summary>
    ''' Needs the IdVoucher as well as the movement key, so the caller must have it before deleting.
    ''' </summary>
    Public Shared Function Elimina(ByVal Codigo_Banco As String, _
                                      ByVal Cuenta_Banco As String, _
                                           ByVal Movimiento As Integer, _
                                              ByVal IdVoucher As Integer) As Boolean
        Return Movimiento_Cuenta_Banco_DAO.Elimina(Codigo_Banco, Cuenta_Banco, Movimiento, IdVoucher)
    End Function
    ''' <summary>
    ''' Takes the movement key, IdAuditoria and the voucher entity. Unlike Chequera_BL.Contabiliza,
    ''' it has no Codigo_Estado.
    ''' </summary>
    Public Shared Function Contabiliza(ByVal Codigo_Banco As String, _
                                         ByVal Cuenta_Banco As String, _
                                             ByVal Movimiento As Integer, _
                                               ByVal IdAuditoria As Integer, _
                                                  ByVal Be_Vou As Voucher_BE) As Boolean

        Return Movimiento_Cuenta_Banco_DAO.Contabiliza(Codigo_Banco, Cuenta_Banco, Movimiento, IdAuditoria, Be_Vou)
    End Function
    ''' <summary>
    ''' Here Secuencia selects the line within the movement. It is a different role from Secuencia
    ''' in Chequera_BL, where it belongs to the key.
    ''' </summary>
    Public Shared Function Cambio_Cuenta_Partida_Concepto(ByVal Codigo_Banco As String, _
                                                          ByVal Cuenta_Banco As String, _
                                                          ByVal Movimiento As Integer, _
                                                           ByVal IdAuditoria As Integer, _
                                                               ByVal Secuencia As Integer, _
                                                                  ByVal Cuenta As String, _
                                                                      ByVal Partida As String, _
                                                                          ByVal Codigo_Concepto As Integer, _
                                                                             ByVal Centro_Costo As String, _
                                                                              ByVal IdAnexo As Integer, _
                                                                                ByVal Be_Vou As Voucher_BE) As Boolean
        Return Movimiento_Cuenta_Banco_DAO.Cambio_Cuenta_Partida_Concepto(Codigo_Banco, Cuenta_Banco, Movimiento, IdAuditoria, Secuencia, Cuenta, Partida, Codigo_Concepto, _
                                                                           Centro_Costo, IdAnexo, Be_Vou)
    End Function
    ''' <summary>
    ''' Carries the new Fecha and Glosa with the voucher ids, and has no Codigo_Estado.
    ''' </summary>
    Public Shared Function Cambio_Periodo(ByVal Codigo_Banco As String, _
                                                          ByVal Cuenta_Banco As String, _
                                                              ByVal Movimiento As Integer, _
                                                               ByVal IdAuditoria As Integer, _
                                                                    ByVal IdVoucher As Integer, _
                                                                         ByVal IdAuditoria_Vou As Integer, _
                                                                              ByVal Be_Vou As Voucher_BE, _
                                                                                 ByVal Fecha As Date, _
                                                                                    ByVal Glosa As String) As Boolean
        Return Movimiento_Cuenta_Banco_DAO.Cambio_Periodo(Codigo_Banco, Cuenta_Banco, Movimiento, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa)
    End Function

    ''' <summary>
    ''' Parameters lack ByVal but are still passed by value, which is the default in this language.
    ''' The date bounds go to the DAO unchecked.
    ''' </summary>
    Public Shared Function resumenIngresoPorCaja(Codigo_Banco As String, Cuenta_Banco As String, desde As Date, hasta As Date) As DataTable
        Return Movimiento_Cuenta_Banco_DAO.resumenIngresoPorCaja(Codigo_Banco, Cuenta_Banco, desde, hasta)
    End Function
End Class
