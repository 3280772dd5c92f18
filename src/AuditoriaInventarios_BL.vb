' Wraps inventory audit queries in instance methods that forward to a private
' AuditoriaInventarios_DAO, so callers must create an AuditoriaInventarios_BL object first. Every
' method returns the DAO's DataTable unchanged and adds no checks of its own.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class AuditoriaInventarios_BL
    ''' <summary>
    ''' One DAO per BL instance, created with the object and shared by all of its methods.
    ''' </summary>
    Private DAO As New AuditoriaInventarios_DAO
    ''' <summary>
    ''' diferencias is passed on as a flag; the per-warehouse variant below takes the period only.
    ''' </summary>
    Public Function SaldoFinalVsSaldoInicial(ByVal periodo As Integer, ByVal diferencias As Boolean) As DataTable
        Return DAO.SaldoFinalVsSaldoInicial(periodo, diferencias)
    End Function
    Public Function movimientosNoValidos(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.movimientosNoValidos(desde, hasta, filtro)
    End Function

    Public Function agrupoCodigos(ByVal anio As Integer) As DataTable
        Return DAO.agrupoCodigos(anio)
    End Function

    Public Function SaldoFinalVsSaldoInicialPorAlmacen(ByVal periodo As Integer) As DataTable
        Return DAO.SaldoFinalVsSaldoInicialPorAlmacen(periodo)
    End Function

    Public Function movimientosConSaldoCero(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.movimientosConSaldoCero(desde, hasta)
    End Function

    Public Function VariacionCostoUnitario(ByVal desde As Date, ByVal hasta As Date, ByVal idalmacen As String) As DataTable
        Return DAO.VariacionCostoUnitario(desde, hasta, idalmacen)
    End Function

    Function codigosCostoAjuste(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal idalmacen As String) As DataTable
        Return DAO.codigosCostoAjuste(desde, hasta, idalmacen)
    End Function
    ''' <summary>
    ''' Takes a year plus an Integer from/to pair, unlike the Date ranges used by the other methods.
    ''' </summary>
    Function transferenciasInconsistentes(ByVal anio As Integer, ByVal desde As Integer, ByVal hasta As Integer) As DataTable
        Return DAO.transferenciasInconsistentes(anio, desde, hasta)
    End Function
    Function auditoriaKardexVsAsiento(Optional ByVal filtro As String = "") As DataTable
        Return DAO.auditoriaKardexVsAsiento(filtro)
    End Function

End Class
