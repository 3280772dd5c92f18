' Stand-in for the data tier: Foto_Produccion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Foto_Produccion_DAO

    Public Shared Function Obtener(IdFoto As Integer) As foto_produccion_be
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdFoto)
    End Function
End Class
