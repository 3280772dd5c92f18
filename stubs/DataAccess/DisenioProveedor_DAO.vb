' Stand-in for the data tier: DisenioProveedor_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DisenioProveedor_DAO

    Public Shared Function nuevo(BE As DisenioProveedor_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
