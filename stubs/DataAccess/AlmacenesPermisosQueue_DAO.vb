' Stand-in for the data tier: AlmacenesPermisosQueue_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AlmacenesPermisosQueue_DAO

    Public Shared Function VerificarPermisoCola(idempresa As Integer, idalmacen As Integer, idmovimiento As Integer, filtro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, idalmacen, idmovimiento, filtro)
    End Function
End Class
