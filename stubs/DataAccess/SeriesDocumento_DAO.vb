' Stand-in for the data tier: SeriesDocumento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SeriesDocumento_DAO

    Public Shared Function buscaCorrelativoPorDocumentoPorSerie(codigo_documento As String, serie As Integer, idempresa As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento, serie, idempresa)
    End Function

    Public Shared Function listaSeriesPorDocumento(codigo_documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento)
    End Function

    Public Shared Function PromedioSeries(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function
End Class
