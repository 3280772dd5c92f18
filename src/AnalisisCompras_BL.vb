' Forwards analysis queries to AnalisisCompras_DAO through Shared methods that hold no state. Each
' method hands its date range, filter string or order values to the DAO method of the same name
' and returns that method's DataTable unchanged. No range or filter check happens here, so a desde
' later than hasta or an empty filtro reaches the DAO exactly as given.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class AnalisisCompras_BL

    Public Shared Function analisisComprasPorFechas(desde As Date, hasta As Date, idpersona As Integer) As DataTable
        Return AnalisisCompras_DAO.analisisComprasPorFechas(desde, hasta, idpersona)
    End Function


    Public Shared Function analisisPPTO(desde As Date, hasta As Date) As DataTable
        Return AnalisisCompras_DAO.analisisPPTO(desde, hasta)
    End Function
    ''' <summary>
    ''' top, the two dates and filtro are forwarded in that order; how many rows top yields is up to
    ''' the DAO.
    ''' </summary>
    Public Shared Function rankingProveedor(top As Integer, desde As Date, hasta As Date, filtro As String) As DataTable
        Return AnalisisCompras_DAO.rankingProveedor(top, desde, hasta, filtro)
    End Function
    ''' <summary>
    ''' Importe_Cantidad and Asc_Desc are free strings passed through untouched, so nothing here
    ''' limits them to particular values.
    ''' </summary>
    Public Shared Function rankingProducto(Fecha_Inicio As Date, Fecha_Fin As Date, Top As Integer, Importe_Cantidad As String, Asc_Desc As String, filtro As String) As DataTable
        Return AnalisisCompras_DAO.rankingProducto(Fecha_Inicio, Fecha_Fin, Top, Importe_Cantidad, Asc_Desc, filtro)
    End Function


    Public Shared Function ABCCompras(Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return AnalisisCompras_DAO.ABCCompras(Fecha_Inicio, Fecha_Fin, filtro)
    End Function
    Public Shared Function analisisEstadoSolicitudes(anio As Integer) As DataTable
        Return AnalisisCompras_DAO.analisisEstadoSolicitudes(anio)
    End Function
    Public Shared Function ComprasPorFamilia(desde As Date, hasta As Date) As DataTable
        Return AnalisisCompras_DAO.ComprasPorFamilia(desde, hasta)
    End Function

    Public Shared Function rankingProductoDetalle(codigo_producto As String) As DataTable
        Return AnalisisCompras_DAO.rankingProductoDetalle(codigo_producto)
    End Function

    ''' <summary>
    ''' flag_corporativo travels as an Integer next to numero_oc and codigo; buscarOC below takes
    ''' the same three arguments in the same order.
    ''' </summary>
    Public Shared Function analisisDistribucionPorOC(flag_corporativo As Integer, numero_oc As Integer, codigo As String) As DataTable
        Return AnalisisCompras_DAO.analisisDistribucionPorOC(flag_corporativo, numero_oc, codigo)
    End Function

    Public Shared Function buscarOC(flag_corporativo As Integer, OC As Integer, codigo As String) As DataTable
        Return AnalisisCompras_DAO.buscarOC(flag_corporativo, OC, codigo)
    End Function
End Class
