' Stand-in for the data tier: AnalisisCompras_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AnalisisCompras_DAO

    Public Shared Function ABCCompras(Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, filtro)
    End Function

    Public Shared Function analisisComprasPorFechas(desde As Date, hasta As Date, idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idpersona)
    End Function

    Public Shared Function analisisDistribucionPorOC(flag_corporativo As Integer, numero_oc As Integer, codigo As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), flag_corporativo, numero_oc, codigo)
    End Function

    Public Shared Function analisisEstadoSolicitudes(anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio)
    End Function

    Public Shared Function analisisPPTO(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function buscarOC(flag_corporativo As Integer, OC As Integer, codigo As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), flag_corporativo, OC, codigo)
    End Function

    Public Shared Function ComprasPorFamilia(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function rankingProducto(Fecha_Inicio As Date, Fecha_Fin As Date, Top As Integer, Importe_Cantidad As String, Asc_Desc As String, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Top, Importe_Cantidad, Asc_Desc, filtro)
    End Function

    Public Shared Function rankingProductoDetalle(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function

    Public Shared Function rankingProveedor(top As Integer, desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), top, desde, hasta, filtro)
    End Function
End Class
