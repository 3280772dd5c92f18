' Supplies sales analysis tables from VentasBI_DAO, selected by date range, filters, client,
' product, company and branch, plus one cost update. Most methods are Shared and call the DAO's
' shared members. The detail, cost, company and product methods are instance methods that go
' through the DAO field, so they need a VentasBI_BL object. Every result is returned unchanged.
Imports TelviZo.DataAccess
Public Class VentasBI_BL
    ''' <summary>
    ''' Created per instance and used only by the instance methods; the Shared methods cannot reach
    ''' it.
    ''' </summary>
    Dim DAO As New DataAccess.VentasBI_DAO
    ''' <summary>
    ''' Named arguments here and in the three-argument DMVentasTXD and DMVentasTXDB2B bind by the
    ''' DAO's parameter names, so renaming those parameters in the DAO breaks these calls.
    ''' </summary>
    Public Shared Function DMVentas_TXDCombos(filtro As String) As DataTable
        Dim Dt As DataTable = VentasBI_DAO.DMVentas_TXDCombos(filtro:=filtro)
        Return Dt
    End Function

    Public Shared Function DMVentas_TXDCliente() As DataTable
        Dim Dt As DataTable = VentasBI_DAO.DMVentas_TXDCliente()
        Return Dt
    End Function

    Public Shared Function DMVentasTXDB2B(desde As Date, hasta As Date, filtro As String) As DataTable
        Dim Dt As DataTable = VentasBI_DAO.DMVentasTXDB2B(desde:=desde, hasta:=hasta, filtro:=filtro)
        Return Dt
    End Function

    Public Shared Function DMVentasTXD(desde As Date, hasta As Date, filtro As String) As DataTable
        Dim Dt As DataTable = VentasBI_DAO.DMVentasTXD(desde:=desde, hasta:=hasta, filtro:=filtro)
        Return Dt
    End Function

    ''' <summary>
    ''' DBVentas calls the DAO's DMVentas, and DBVentasMetas calls DMVentasMetas; the names in this
    ''' class differ from the DAO names.
    ''' </summary>
    Public Shared Function DBVentas(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMVentas(desde, hasta, filtro, idpersona, filtro2)
        Return dt
    End Function

    Public Shared Function DBVentasMetas(desde As Date, hasta As Date) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMVentasMetas(desde, hasta)
        Return dt
    End Function

    ''' <summary>
    ''' Shares the five-argument shape of DBVentas, DMClientes and the longer DMVentasTXD: a date
    ''' range, two filters and a person id, passed by position.
    ''' </summary>
    Public Shared Function DMAnalisisXcanal(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMAnalisisXcanal(desde, hasta, filtro, idpersona, filtro2)
        Return dt
    End Function

    Public Shared Function DMMovimiento(desde As Date, hasta As Date, filtro As String) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMMovimiento(desde, hasta, filtro)
        Return dt
    End Function

    Public Shared Function DMProfundidad(FechaInicio As Date, FechaFin As Date) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMProfundidad(FechaInicio, FechaFin)
        Return dt
    End Function

    Public Shared Function DMVentas_CodProd(Codigo_Producto As String) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMVentas_CodProd(Codigo_Producto)
        Return dt
    End Function

    Public Function DMDetalle(desde As Date, hasta As Date) As DataTable
        Dim dt As DataTable = DAO.DMDetalle(desde, hasta)
        Return dt
    End Function

    Public Function DMVentas_CostoMinimo(codEmp As Integer) As DataTable
        Dim dt_A As DataTable = DAO.DMVentas_CostoMinimo(codEmp)
        Return dt_A
    End Function

    ''' <summary>
    ''' The only write here: sends a cost for a product and company over a date range and returns
    ''' the DAO's Boolean.
    ''' </summary>
    Public Function DMVentasActualiza(idempresa As Integer, producto As String, costo As Decimal, desde As Date, hasta As Date) As Boolean
        Return DAO.DMVentasActualiza(idempresa, producto, costo, desde, hasta)
    End Function

    Public Function DMVentasCostosP(codEmp As Integer) As DataTable
        Dim dt_A As DataTable = DAO.DMVentasCostosP(codEmp)
        Return dt_A
    End Function
    Public Function DMVentas_Empresa(codEmp As Integer) As DataTable
        Dim dt_A As DataTable = DAO.DMVentas_Empresa(codEmp)
        Return dt_A
    End Function


    Public Function DMVentas_Producto(codProd As String) As DataTable
        Dim dt_A As DataTable = DAO.DMVentas_Producto(codProd)
        Return dt_A
    End Function

    Public Shared Function DMVentas_Sucursales(sucursal As String) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMVentas_Sucursales(sucursal)
        Return dt
    End Function

    Public Shared Function DMClientes(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Dim dt As DataTable = VentasBI_DAO.DMClientes(desde, hasta, filtro, idpersona, filtro2)
        Return dt
    End Function

    ''' <summary>
    ''' Overload of the three-argument DMVentasTXD that adds a person id and a second filter and
    ''' passes them by position to the matching DAO overload.
    ''' </summary>
    Public Shared Function DMVentasTXD(desde As Date, hasta As Date, filtro As String, idpersona As Integer, filtro2 As String) As DataTable
        Dim dt As DataTable =
            VentasBI_DAO.DMVentasTXD(desde, hasta, filtro, idpersona, filtro2)
        Return dt
    End Function

End Class
