''' <summary>
''' Instance-based business layer for asynchronous sales documents, where every method forwards its
''' arguments to one data-access object and returns its result unchanged. Each instance creates its
''' own data-access object, so callers must create an instance rather than call shared methods.
''' </summary>
Public Class DocumentoVentaAsincrono_BL
    ''' <summary>
    ''' Created with the instance and never replaced, so all calls made through one instance share
    ''' this object.
    ''' </summary>
    Private DAO As TelviZo.DataAccess.DocumentoVentaAsincronoDAO = _
             New TelviZo.DataAccess.DocumentoVentaAsincronoDAO

    Public Function ListarVentasLocalesDetalladas(idtransaccion As Integer) As TelviZo.BusinessEntities.DocumentoVentaAsincrono_BE
        ' The integer transaction id is converted to a string because the data-access method takes
        ' it as text; for example 42 is passed as "42".
        Return DAO.ListarVentasLocalesDetalladas(CStr(idtransaccion))
    End Function
    Public Function ListarVentasCabecera() As DataTable
        Dim vDatatable As DataTable = DAO.ListarVentasCabecera()
        Return vDatatable
    End Function
    Public Function ListarColasFaltante(prefijo As String) As DataTable
        Dim vDatatable As DataTable = DAO.ListarColasFaltante(prefijo)
        Return vDatatable
    End Function
    Public Function VerificarColaConCentral(IDHASH As String) As String
        Return DAO.VerificarColaConCentral(IDHASH)
    End Function

    Public Function TraerDataSqlExpressxIdOrder(cola As String, IDORDER As String) As DataTable
        Dim vDatatable As DataTable = DAO.TraerDataSqlExpressxIdOrder(cola, IDORDER)
        Return vDatatable
    End Function
    Public Function TraerDataSqlExpress(valor As String) As DataTable
        Dim vDatatable As DataTable = DAO.TraerDataSqlExpress(valor)
        Return vDatatable
    End Function
    Public Function ActualizaFlagGeneracionCola(IdTransaccion As Integer) As Boolean
        Return DAO.ActualizaFlagGeneracionCola(IdTransaccion)
    End Function

    Public Function ActualizaValidacionColaEnServidor(queue As String, IDORDER As String, group As String) As Boolean
        Return DAO.ActualizaValidacionColaEnServidor(queue, IDORDER, group)
    End Function

    ''' <summary>
    ''' Differs from ActualizaValidacionColaEnServidor by taking the order id as a Decimal and no
    ''' group value.
    ''' </summary>
    Public Function ActualizaValidacionColaEnServidorV2(queue As String, IDORDER As Decimal) As Boolean
        Return DAO.ActualizaValidacionColaEnServidorV2(queue, IDORDER)
    End Function

    Public Function NuevoComercialAsincrono(BE As TelviZo.BusinessEntities.DocumentoVentaAsincrono_BE) As Integer
        Return DAO.NuevoComercialAsincrono(BE)
    End Function
End Class
