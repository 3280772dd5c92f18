' Stand-in for the data tier: TarjetaTipo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class TarjetaTipo_DAO

    Public Shared Function actualizar(BE As TarjetaTipo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function nuevo(BE As TarjetaTipo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerTarejtas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerTarjetaPoriD(id As Integer) As TarjetaTipo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
