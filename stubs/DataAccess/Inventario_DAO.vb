' Stand-in for the data tier: Inventario_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Inventario_DAO

    Public Shared Function Actualiza(BE As Inventario_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anular(Codigo_Almacen As String, Codigo_Inventario As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Almacen, Codigo_Inventario)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Codigo_Almacen As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Inventario As Integer, Codigo_Almacen As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Inventario, Codigo_Almacen)
    End Function

    Public Shared Function Nuevo(BE As Inventario_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Inventario As Integer, Codigo_Almacen As String) As Inventario_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Inventario, Codigo_Almacen)
    End Function
End Class
