' Stand-in for the data tier: Fase_Responsable_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Fase_Responsable_DAO

    Public Shared Function Actualiza(BE As Fase_Responsable_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Fase_Responsable_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idresponsable As Integer) As Fase_Responsable_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idresponsable)
    End Function
End Class
