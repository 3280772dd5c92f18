' Stand-in for the data tier: ReposicionesCubicajeLocal_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesCubicajeLocal_DAO

    Public Shared Function Actualiza(BE As ReposicionesCubicajeLocal_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As ReposicionesCubicajeLocal_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idcubicaje_local As Integer) As ReposicionesCubicajeLocal_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcubicaje_local)
    End Function
End Class
