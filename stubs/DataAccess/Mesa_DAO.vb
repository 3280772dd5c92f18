' Stand-in for the data tier: Mesa_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Mesa_DAO

    Public Shared Function Actualiza(BE As Mesa_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Mesas(Codigo_Mozo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Mozo)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Mesa_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Mesa As Integer) As Mesa_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Mesa)
    End Function
End Class
