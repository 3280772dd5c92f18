' Stand-in for the data tier: ReposicionesPlantillaCurvas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesPlantillaCurvas_DAO

    Public Shared Function Actualiza(BE As ReposicionesPlantillaCurvas_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As ReposicionesPlantillaCurvas_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idcurva As Integer) As ReposicionesPlantillaCurvas_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcurva)
    End Function
End Class
