' Shared pass-throughs to resumenVentaDAO, returning a DataSet summary or a DataTable of rows for
' a date range, empresa and sucursal.
Imports TelviZo.DataAccess
Imports System.Data
Public Class resumenVentaBL
    Public Shared Function resumenVenta() As DataSet
        Return resumenVentaDAO.resumenVenta()
    End Function

    Public Shared Function listaVentasPorFecha(desde As Date, hasta As Date, idempresa As Integer, idSucursal As Integer) As DataTable
        Return resumenVentaDAO.listaVentasPorFecha(desde, hasta, idempresa, idSucursal)
    End Function

End Class
