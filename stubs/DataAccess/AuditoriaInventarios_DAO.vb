' Stand-in for the data tier: AuditoriaInventarios_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AuditoriaInventarios_DAO

    Public Shared Function agrupoCodigos(anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio)
    End Function

    Public Shared Function auditoriaKardexVsAsiento(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function codigosCostoAjuste(desde As Date, hasta As Date, idalmacen As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idalmacen)
    End Function

    Public Shared Function movimientosConSaldoCero(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function movimientosNoValidos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function SaldoFinalVsSaldoInicial(periodo As Integer, diferencias As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), periodo, diferencias)
    End Function

    Public Shared Function SaldoFinalVsSaldoInicialPorAlmacen(periodo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), periodo)
    End Function

    Public Shared Function transferenciasInconsistentes(anio As Integer, desde As Integer, hasta As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio, desde, hasta)
    End Function

    Public Shared Function VariacionCostoUnitario(desde As Date, hasta As Date, idalmacen As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idalmacen)
    End Function
End Class
