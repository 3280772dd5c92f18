' Stand-in for the data tier: Erp_Grupo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Erp_Grupo_DAO

    Public Shared Function Actualiza(BE As Erp_Grupo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Elimina(IdGrupo As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdGrupo)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdGrupo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdGrupo)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Erp_Grupo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(IdGrupo As Integer) As Erp_Grupo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdGrupo)
    End Function
End Class
