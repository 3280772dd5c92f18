' Forwards document-series operations to Documento_Serie_DAO: listing, fetching a series by number
' or by warehouse id, creating, updating and cancelling. Each method returns the DAO result
' unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Documento_Serie_BL
    ''' <summary>
    ''' idempresa is optional. Nothing assigned to an Integer is 0, so omitting it sends 0 to the
    ''' DAO, which decides how 0 is treated. The same default applies to traerSerie and
    ''' traerSerieElectronica.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Codigo_documento As String, ByVal filtro As String, Optional ByVal idempresa As Integer = Nothing) As Object
        Lista_CB = Documento_Serie_DAO.Lista_CB(Codigo_documento, filtro, idempresa)
    End Function
    Public Shared Function Nuevo(ByVal BE As Documento_Serie_BE) As Boolean
        Nuevo = Documento_Serie_DAO.Nuevo(BE)
    End Function
    Public Shared Function traerSerie(ByVal Codigo_documento As String, ByVal serie As Integer, Optional ByVal idempresa As Integer = Nothing) As Documento_Serie_BE
        Return Documento_Serie_DAO.traerSerie(Codigo_documento, serie, idempresa)
    End Function
    ''' <summary>
    ''' Looks the series up by IDALMACEN instead of by series number, which is the only difference
    ''' from traerSerie at this layer.
    ''' </summary>
    Public Shared Function traerSerieElectronica(ByVal Codigo_documento As String, ByVal IDALMACEN As Integer, Optional ByVal idempresa As Integer = Nothing) As Documento_Serie_BE
        Return Documento_Serie_DAO.traerSerieElectronica(Codigo_documento, IDALMACEN, idempresa)
    End Function
    Public Shared Function traerTodos(ByVal filtro As String) As DataTable
        traerTodos = Documento_Serie_DAO.traerTodos(filtro)
    End Function
    Public Shared Function actualiza(ByVal BE As Documento_Serie_BE) As Boolean
        actualiza = Documento_Serie_DAO.actualiza(BE)
    End Function
    ''' <summary>
    ''' A series is identified here by the document code plus numero_Serie.
    ''' </summary>
    Public Shared Function anula(ByVal Codigo_Documento As String, ByVal numero_Serie As Integer) As Boolean
        anula = Documento_Serie_DAO.anula(Codigo_Documento, numero_Serie)
    End Function
    Public Shared Function traerDocumentoPorCaja(ByVal codigo_banco As String, ByVal cuenta_banco As String) As DataTable
        Return Documento_Serie_DAO.traerDocumentoPorCaja(codigo_banco, cuenta_banco)
    End Function
    Public Shared Function buscarSeriePorDocumento(ByVal codigo_documento As String, ByVal filtro As String) As Documento_Serie_BE
        Return Documento_Serie_DAO.buscarSeriePorDocumento(codigo_documento, filtro)
    End Function
End Class
