' Stand-in for the data tier: Moneda_Dao answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Moneda_Dao

    Public Shared Function traerMonedaPorID(codigo_moneda As Object) As Moneda_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_moneda)
    End Function

    Public Shared Function traerMonedas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
