' Stand-in for the data tier: Venta_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Venta_DAO

    Public Shared Function AnalisisDistribucion(Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, filtro)
    End Function

    Public Shared Function AnalizadorHD(NumeroDocumento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), NumeroDocumento)
    End Function

    Public Shared Function avanceMes(anio As Integer, mes As Integer, idempresa As Integer, idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio, mes, idempresa, idsucursal)
    End Function

    Public Shared Function Grabar_Autorizacion_Descuento_Manual(TB As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TB)
    End Function

    Public Shared Function Grabar_Version(idsucursal As Integer, version As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), idsucursal, version)
    End Function

    Public Shared Function Listar_Analisis_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date, idpersona As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, idpersona, filtro)
    End Function

    Public Shared Function Listar_Analisis_Ventas2(Fecha_Inicio As Date, Fecha_Fin As Date, idpersona As Integer, filtro As String, filtro2 As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, idpersona, filtro, filtro2)
    End Function

    Public Shared Function Listar_Ranking_Clientes(Fecha_Inicio As Date, Fecha_Fin As Date, IdSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, IdSucursal)
    End Function

    Public Shared Function Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar As Integer, Fecha_Inicio As Date, Fecha_Fin As Date, IdSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Auxiliar, Fecha_Inicio, Fecha_Fin, IdSucursal)
    End Function

    Public Shared Function Listar_Ranking_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date, Top As Integer, Importe_Cantidad As String, Asc_Desc As String, idempresa As Integer, idalmacen As Integer, idsucursal As Integer, idcategorias As String, flag_padre As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Top, Importe_Cantidad, Asc_Desc, idempresa, idalmacen, idsucursal, idcategorias, flag_padre)
    End Function
End Class
