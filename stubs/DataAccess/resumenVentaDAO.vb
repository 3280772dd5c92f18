' Stand-in for the data tier: resumenVentaDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class resumenVentaDAO

    Public Shared Function listaVentasPorFecha(desde As Date, hasta As Date, idempresa As Integer, idSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idempresa, idSucursal)
    End Function

    Public Shared Function resumenVenta() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
