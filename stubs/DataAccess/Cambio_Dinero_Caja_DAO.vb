' Stand-in for the data tier: Cambio_Dinero_Caja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Cambio_Dinero_Caja_DAO

    Public Shared Function Actualiza(BE As Cambio_Dinero_Caja_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Elimina(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Cambio As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Codigo_Cambio)
    End Function

    Public Shared Function Listar_Todos(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Nuevo(BE As Cambio_Dinero_Caja_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Cambio As Integer) As Cambio_Dinero_Caja_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Codigo_Cambio)
    End Function
End Class
