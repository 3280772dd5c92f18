' Stand-in for the data tier: Tipo_Identidad_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Tipo_Identidad_DAO

    Public Shared Function Actualiza(BE As Tipo_Identidad_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Tipo_Identidad_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Tipo_Identidad As String) As Tipo_Identidad_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Identidad)
    End Function
End Class
