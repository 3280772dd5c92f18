' Stand-in for the data tier: HDocumento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class HDocumento_DAO

    Public Shared Function fnDelHDocumento(oEntity As HDocumentoBE) As List(Of HDocumentoBE)
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), oEntity)
    End Function

    Public Shared Function fnGetHDocumento(oEntity As HDocumentoBE) As List(Of HDocumentoBE)
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), oEntity)
    End Function

    Public Shared Function fnInsUpdHDocumento(oEntity As HDocumentoBE, transaccion As System.Data.Common.DbTransaction) As System.Data.Common.DbTransaction
        BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), oEntity)
        Return transaccion
    End Function

    Public Shared Function traerHDocumento(idDocumento As String) As HDocumentoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idDocumento)
    End Function
End Class
