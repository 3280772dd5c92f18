' Stand-in for the data tier: Detraccion_Tipo_Bien_Servicio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Detraccion_Tipo_Bien_Servicio_DAO

    Public Shared Function Actualiza(BE As Detraccion_Tipo_Bien_Servicio_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Detraccion_Tipo_Bien_Servicio_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Detraccion As String) As Detraccion_Tipo_Bien_Servicio_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Detraccion)
    End Function
End Class
