' Stand-in for the data tier: Erp_Acceso_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Erp_Acceso_DAO

    Public Shared Function Actualiza(BE As Erp_Acceso_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Elimina(IdAcceso As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdAcceso)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(IdAcceso As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAcceso)
    End Function

    Public Shared Function Nuevo(BE As Erp_Acceso_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(IdAcceso As Integer) As Erp_Acceso_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAcceso)
    End Function
End Class
