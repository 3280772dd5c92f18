' Stand-in for the data tier: VentasBI_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class VentasBI_DAO

    Public Shared Function DMAnalisisXcanal(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro, idpersona, filtro2)
    End Function

    Public Shared Function DMClientes(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro, idpersona, filtro2)
    End Function

    Public Shared Function DMDetalle(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function DMMovimiento(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function DMProfundidad(FechaInicio As Date, FechaFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), FechaInicio, FechaFin)
    End Function

    Public Shared Function DMVentas(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro, idpersona, filtro2)
    End Function

    Public Shared Function DMVentasActualiza(idempresa As Integer, producto As String, costo As Decimal, desde As Date, hasta As Date) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idempresa, producto, costo, desde, hasta)
    End Function

    Public Shared Function DMVentasCostosP(codEmp As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codEmp)
    End Function

    Public Shared Function DMVentasMetas(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function DMVentasTXD(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function DMVentasTXD(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro, idpersona, filtro2)
    End Function

    Public Shared Function DMVentasTXDB2B(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function DMVentas_CodProd(Codigo_Producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Producto)
    End Function

    Public Shared Function DMVentas_CostoMinimo(codEmp As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codEmp)
    End Function

    Public Shared Function DMVentas_Empresa(codEmp As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codEmp)
    End Function

    Public Shared Function DMVentas_Producto(codProd As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codProd)
    End Function

    Public Shared Function DMVentas_Sucursales(sucursal As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), sucursal)
    End Function

    Public Shared Function DMVentas_TXDCliente() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function DMVentas_TXDCombos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
