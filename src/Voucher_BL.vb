' Forwards accounting-voucher operations to Voucher_DAO, keyed by the Integer IdVoucher. Each
' function returns the DAO's result as is. Nuevo and Nuevo_Credito fix the DAO's second argument
' to Nothing, so callers of this layer never supply it.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Voucher_BL
    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Libro As String) As DataTable
        Return Voucher_DAO.Listar_Todos_Cabecera(Anio, Mes, Codigo_Libro)  '<--Envia datos
    End Function
    Public Shared Function Listar_Todos_Detalles(ByVal IdVoucher As Integer, ByVal Filtro As String) As DataTable
        Return Voucher_DAO.Listar_Todos_Detalles(IdVoucher, Filtro)
    End Function

    ''' <summary>
    ''' Always passes Nothing as the second DAO argument and returns the DAO's Integer.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Voucher_BE) As Integer
        Return Voucher_DAO.Nuevo(BE, Nothing)
    End Function

    ''' <summary>
    ''' Same pattern as Nuevo, with Nothing as the second argument, but it calls the DAO's credit
    ''' variant.
    ''' </summary>
    Public Shared Function Nuevo_Credito(ByVal BE As Voucher_BE) As Integer
        Return Voucher_DAO.Nuevo_Credito(BE, Nothing)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal IdVoucher As Integer) As Voucher_BE
        Return Voucher_DAO.Obtener_Cabecera(IdVoucher)
    End Function
    Public Shared Function Obtener_IdAuditoria(ByVal IdVoucher As Integer) As Integer
        Return Voucher_DAO.Obtener_IdAuditoria(IdVoucher)
    End Function
    ''' <summary>
    ''' Takes an IdVoucher and returns an Integer from the DAO. It is distinct from
    ''' Obtener_IdAuditoria, which takes the same argument and returns the same type.
    ''' </summary>
    Public Shared Function Obtener_Voucher(ByVal IdVoucher As Integer) As Integer
        Return Voucher_DAO.Obtener_Voucher(IdVoucher)
    End Function
    Public Shared Function Actualiza(ByVal BE As Voucher_BE) As Boolean
        Return Voucher_DAO.Actualiza(BE)
    End Function
    Public Shared Function Anula(ByVal IdVoucher As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return Voucher_DAO.Anula(IdVoucher, IdAuditoria)
    End Function
    Public Shared Function Migra(ByVal IdVoucher As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return Voucher_DAO.Migra(IdVoucher, IdAuditoria)
    End Function

    ''' <summary>
    ''' Returns a Decimal for a year, an account and an analytic code; all three are passed on
    ''' unchecked.
    ''' </summary>
    Public Shared Function buscarSaldoAnticipo(ByVal anio As Integer, ByVal cuenta As String, ByVal analitico As String) As Decimal
        Return Voucher_DAO.buscarSaldoAnticipo(anio, cuenta, analitico)
    End Function

End Class
