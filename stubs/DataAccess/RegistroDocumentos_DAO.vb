' Stand-in for the data tier: RegistroDocumentos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class RegistroDocumentos_DAO

    Public Shared Function actualizar(BE As RegistroDocumentos_BE, TBDetalles As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBDetalles)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As RegistroDocumentos_BE, TBDetalles As DataTable) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBDetalles)
    End Function

    Public Shared Function traerDetalles(idRegistroDocumento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idRegistroDocumento)
    End Function

    Public Shared Function traerRegistroDocumentoPoriD(id As Integer) As RegistroDocumentos_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodoDocumentoRegistro() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
