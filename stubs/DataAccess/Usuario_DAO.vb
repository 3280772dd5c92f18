' Stand-in for the data tier: Usuario_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Usuario_DAO

    Public Shared Function Actualiza(BE As Usuario_BE, BE_Grupo As List(Of Erp_Grupo_BE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Grupo)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As Usuario_BE, BE_Grupo As List(Of Erp_Grupo_BE)) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Grupo)
    End Function

    Public Shared Function Obtener(Codigo_Usuario As String) As Usuario_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function
End Class
