' Stand-in for the data tier: ControlAbastecimientos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ControlAbastecimientos_DAO

    Public Shared Function Busqueda_Detalle(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
