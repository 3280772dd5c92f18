' Stand-in for the data tier: DocumentoVentaAsincronoDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DocumentoVentaAsincronoDAO

    Public Shared Function ActualizaFlagGeneracionCola(IdTransaccion As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function

    Public Shared Function ActualizaValidacionColaEnServidor(queue As String, IDORDER As String, group As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), queue, IDORDER, group)
    End Function

    Public Shared Function ActualizaValidacionColaEnServidorV2(queue As String, IDORDER As Decimal) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), queue, IDORDER)
    End Function

    Public Shared Function ListarColasFaltante(prefijo As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), prefijo)
    End Function

    Public Shared Function ListarVentasCabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarVentasLocalesDetalladas(idtransaccion As String) As DocumentoVentaAsincrono_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion)
    End Function

    Public Shared Function NuevoComercialAsincrono(BE As DocumentoVentaAsincrono_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function TraerDataSqlExpress(valor As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), valor)
    End Function

    Public Shared Function TraerDataSqlExpressxIdOrder(cola As String, IDORDER As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), cola, IDORDER)
    End Function

    Public Shared Function VerificarColaConCentral(IDHASH As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDHASH)
    End Function
End Class
