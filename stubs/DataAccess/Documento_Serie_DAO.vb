' Stand-in for the data tier: Documento_Serie_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Serie_DAO

    Public Shared Function actualiza(BE As Documento_Serie_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anula(Codigo_Documento As String, numero_Serie As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Documento, numero_Serie)
    End Function

    Public Shared Function buscarSeriePorDocumento(codigo_documento As String, filtro As String) As Documento_Serie_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento, filtro)
    End Function

    Public Shared Function Lista_CB(Codigo_documento As String, filtro As String, idempresa As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_documento, filtro, idempresa)
    End Function

    Public Shared Function Nuevo(BE As Documento_Serie_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerDocumentoPorCaja(codigo_banco As String, cuenta_banco As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_banco, cuenta_banco)
    End Function

    Public Shared Function traerSerie(Codigo_documento As String, serie As Integer, idempresa As Integer) As Documento_Serie_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_documento, serie, idempresa)
    End Function

    Public Shared Function traerSerieElectronica(Codigo_documento As String, IDALMACEN As Integer, idempresa As Integer) As Documento_Serie_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_documento, IDALMACEN, idempresa)
    End Function

    Public Shared Function traerTodos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
