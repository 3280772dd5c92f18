' Stand-in for the data tier: FactorImportacionProveedor_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FactorImportacionProveedor_DAO

    Public Shared Function actualizar(BE As FactorImportacionProveedor_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function nuevo(BE As FactorImportacionProveedor_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerPoriD(id As Integer) As FactorImportacionProveedor_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(strfiltro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), strfiltro)
    End Function
End Class
