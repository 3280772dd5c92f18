' Stand-in for the data tier: Mozo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Mozo_DAO

    Public Shared Function Actualiza(BE As Mozo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Mozo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Mozo As Integer) As Mozo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Mozo)
    End Function

    Public Shared Function Obtener_Clave(Clave As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Clave)
    End Function
End Class
