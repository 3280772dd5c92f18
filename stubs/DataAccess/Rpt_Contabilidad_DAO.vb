' Stand-in for the data tier: Rpt_Contabilidad_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Contabilidad_DAO

    Public Shared Function Listar_Balance_Comprobacion(Anio As Integer, Mes_Inicio As Integer, Mes_Fin As Integer, Codigo_Moneda As String, Nivel As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes_Inicio, Mes_Fin, Codigo_Moneda, Nivel)
    End Function

    Public Shared Function Listar_Diario_General(Anio As Integer, Mes As Integer, Codigo_Moneda As String, Codigo_Libro As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Moneda, Codigo_Libro)
    End Function

    Public Shared Function Listar_Mayor_Analitico(Anio As Integer, Mes_Ini As Integer, Mes_Fin As Integer, Codigo_Moneda As String, Generico As String, Cuenta_Inicio As String, Cuenta_Fin As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes_Ini, Mes_Fin, Codigo_Moneda, Generico, Cuenta_Inicio, Cuenta_Fin)
    End Function

    Public Shared Function Listar_Mayor_General(Anio As Integer, Mes As Integer, Codigo_Moneda As String, Cuenta_Inicio As String, Cuenta_Fin As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Moneda, Cuenta_Inicio, Cuenta_Fin)
    End Function

    Public Shared Function Listar_Voucher(IdVoucher As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdVoucher)
    End Function

    Public Shared Function Listar_Voucher_Resumen(IdVoucher As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdVoucher)
    End Function
End Class
