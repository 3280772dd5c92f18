' Stand-in for the data tier: DDocumento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DDocumento_DAO

    Public Shared Function fnDelDDocumento(oEntity As DDocumentoBE) As List(Of DDocumentoBE)
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), oEntity)
    End Function

    Public Shared Function fnGetDDocumento(oEntity As DDocumentoBE) As List(Of DDocumentoBE)
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), oEntity)
    End Function

    Public Shared Function fnInsUpdDDocumento(oEntity As DDocumentoBE) As List(Of DDocumentoBE)
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), oEntity)
    End Function
End Class
