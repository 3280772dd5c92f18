' Business-layer facade for accounting reports; each method forwards its parameters to the
' same-named Rpt_Contabilidad_DAO method and returns a DataSet. Voucher reports are keyed by
' voucher id, while the balance and ledger reports take a year, month or month range, a currency
' code and, for ledgers, a start and end account.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Rpt_Contabilidad_BL

    ''' <summary>
    ''' Detailed and summary voucher reports take the same voucher id and differ only in which DAO
    ''' method is called.
    ''' </summary>
    Public Shared Function Listar_Voucher(ByVal IdVoucher As Integer) As DataSet
        Return Rpt_Contabilidad_DAO.Listar_Voucher(IdVoucher)
    End Function

    Public Shared Function Listar_Voucher_Resumen(ByVal IdVoucher As Integer) As DataSet
        Return Rpt_Contabilidad_DAO.Listar_Voucher_Resumen(IdVoucher)
    End Function

    ''' <summary>
    ''' Takes a month range inside one year plus a level; for example, a year of 2023 with months 1
    ''' to 3 covers the first quarter. The range is not checked here.
    ''' </summary>
    Public Shared Function Listar_Balance_Comprobacion(ByVal Anio As Integer, ByVal Mes_Inicio As Integer, ByVal Mes_Fin As Integer, ByVal Codigo_Moneda As String, ByVal Nivel As Integer) As DataSet
        Return Rpt_Contabilidad_DAO.Listar_Balance_Comprobacion(Anio, Mes_Inicio, Mes_Fin, Codigo_Moneda, Nivel)
    End Function

    ''' <summary>
    ''' Covers a single month, unlike the analytic ledger below, which takes a start and end month.
    ''' </summary>
    Public Shared Function Listar_Mayor_General(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Moneda As String, ByVal Cuenta_Inicio As String, ByVal Cuenta_Fin As String) As DataSet
        Return Rpt_Contabilidad_DAO.Listar_Mayor_General(Anio, Mes, Codigo_Moneda, Cuenta_Inicio, Cuenta_Fin)
    End Function

    ''' <summary>
    ''' Generico is passed between the currency and the account bounds; swapping string arguments
    ''' would not be detected here.
    ''' </summary>
    Public Shared Function Listar_Mayor_Analitico(ByVal Anio As Integer, ByVal Mes_Ini As Integer, ByVal Mes_Fin As Integer, ByVal Codigo_Moneda As String, ByVal Generico As String, ByVal Cuenta_Inicio As String, ByVal Cuenta_Fin As String) As DataSet
        Return Rpt_Contabilidad_DAO.Listar_Mayor_Analitico(Anio, Mes_Ini, Mes_Fin, Codigo_Moneda, Generico, Cuenta_Inicio, Cuenta_Fin)
    End Function
    ''' <summary>
    ''' Filters by a single month, a currency code and a book code.
    ''' </summary>
    Public Shared Function Listar_Diario_General(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Moneda As String, ByVal Codigo_Libro As String) As DataSet
        Return Rpt_Contabilidad_DAO.Listar_Diario_General(Anio, Mes, Codigo_Moneda, Codigo_Libro)
    End Function

End Class
