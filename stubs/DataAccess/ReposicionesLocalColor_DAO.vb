' Stand-in for the data tier: ReposicionesLocalColor_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesLocalColor_DAO

    Public Shared Function Actualiza(BE As ReposicionesLocalColor_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As ReposicionesLocalColor_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idlocal_color As Integer) As ReposicionesLocalColor_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlocal_color)
    End Function
End Class
