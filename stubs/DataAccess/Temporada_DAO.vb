' Stand-in for the data tier: Temporada_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Temporada_DAO

    Public Shared Function Actualiza(BE As Temporada_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(CodigoTemporada As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CodigoTemporada)
    End Function

    Public Shared Function Listar_Todos(Codigo_Temporada As String(), Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Temporada, Flag_SC)
    End Function

    Public Shared Function Lista_CB(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Nuevo(BE As Temporada_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(CodigoTemporada As Integer, Flag_SC As Boolean) As Temporada_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CodigoTemporada, Flag_SC)
    End Function
End Class
