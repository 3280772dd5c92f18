' Forwards sales analysis, rankings, monthly progress, version recording and manual-discount
' authorisation to Venta_DAO. Each shared method returns the DAO result unchanged, and most take a
' Fecha_Inicio to Fecha_Fin range plus company, branch or person filters.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Venta_BL

    ''' <summary>
    ''' All ten arguments pass through in DAO order; Top, Importe_Cantidad and Asc_Desc set the size
    ''' and ordering of the ranking, and idcategorias is a string rather than a single id.
    ''' </summary>
    Public Shared Function Listar_Ranking_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date, Top As Integer, Importe_Cantidad As String, Asc_Desc As String, idempresa As Integer, idalmacen As Integer, idsucursal As Integer, idcategorias As String, flag_padre As String) As DataTable
        Return Venta_DAO.Listar_Ranking_Ventas(Fecha_Inicio, Fecha_Fin, Top, Importe_Cantidad, Asc_Desc, idempresa, idalmacen, idsucursal, idcategorias, flag_padre)
    End Function

    Public Shared Function Listar_Ranking_Clientes(Fecha_Inicio As Date, Fecha_Fin As Date, IdSucursal As Integer) As DataTable
        Return Venta_DAO.Listar_Ranking_Clientes(Fecha_Inicio, Fecha_Fin, IdSucursal)
    End Function

    ''' <summary>
    ''' Drills into one client by Codigo_Auxiliar over the same range and branch as
    ''' Listar_Ranking_Clientes.
    ''' </summary>
    Public Shared Function Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, IdSucursal As Integer) As DataTable
        Return Venta_DAO.Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar, Fecha_Inicio, Fecha_Fin, IdSucursal)
    End Function

    Public Shared Function Listar_Analisis_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date, idpersona As Integer, filtro As String) As DataTable
        Return Venta_DAO.Listar_Analisis_Ventas(Fecha_Inicio, Fecha_Fin, idpersona, filtro)
    End Function

    Public Shared Function AnalisisDistribucion(Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return Venta_DAO.AnalisisDistribucion(Fecha_Inicio, Fecha_Fin, filtro)
    End Function

    ''' <summary>
    ''' Selects by anio and mes, not by a date range.
    ''' </summary>
    Public Shared Function avanceMes(anio As Integer, mes As Integer, idempresa As Integer, idsucursal As Integer) As DataTable
        Return Venta_DAO.avanceMes(anio, mes, idempresa, idsucursal)
    End Function

    ''' <summary>
    ''' Stores a version string against one branch.
    ''' </summary>
    Public Shared Function Grabar_Version(ByVal idsucursal As Integer, ByVal version As String) As Boolean
        Return Venta_DAO.Grabar_Version(idsucursal, version)
    End Function

    ''' <summary>
    ''' Same as Listar_Analisis_Ventas, plus a second filter string, filtro2.
    ''' </summary>
    Public Shared Function Listar_Analisis_Ventas2(Fecha_Inicio As Date, Fecha_Fin As Date, idpersona As Integer, filtro As String, filtro2 As String) As DataTable
        Return Venta_DAO.Listar_Analisis_Ventas2(Fecha_Inicio, Fecha_Fin, idpersona, filtro, filtro2)
    End Function

    Public Shared Function AnalizadorHD(ByVal NumeroDocumento As Integer) As DataTable
        Return Venta_DAO.AnalizadorHD(NumeroDocumento)
    End Function

    ''' <summary>
    ''' Hands a whole table of authorisations to the DAO in one call and returns its Boolean.
    ''' </summary>
    Public Shared Function Grabar_Autorizacion_Descuento_Manual(TB As DataTable) As Boolean
        Return Venta_DAO.Grabar_Autorizacion_Descuento_Manual(TB)
    End Function

End Class
