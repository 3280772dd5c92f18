' Shared pass-throughs to SeriesDocumento_DAO for series and correlative lookups by document code
' and for a per-sucursal query.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class SeriesDocumento_BL
    Public Shared Function listaSeriesPorDocumento(codigo_documento As String) As DataTable
        Return SeriesDocumento_DAO.listaSeriesPorDocumento(codigo_documento)
    End Function
    ''' <summary>
    ''' When idempresa is omitted it defaults to 0, and that 0 reaches the DAO like any other value.
    ''' </summary>
    Public Shared Function buscaCorrelativoPorDocumentoPorSerie(codigo_documento As String, serie As Integer, Optional idempresa As Integer = 0) As DataTable
        Return SeriesDocumento_DAO.buscaCorrelativoPorDocumentoPorSerie(codigo_documento, serie, idempresa)
    End Function

    Public Shared Function PromedioSeries(idsucursal As Integer) As DataTable
        Return SeriesDocumento_DAO.PromedioSeries(idsucursal)
    End Function


End Class
