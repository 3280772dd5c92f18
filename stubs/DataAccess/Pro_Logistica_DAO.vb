' Stand-in for the data tier: Pro_Logistica_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Pro_Logistica_DAO

    Public Shared Function listaProductosParaREcalculo(idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function Listar_Kardex_Recalculo(IdAlmacen As Integer, Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen, Anio)
    End Function

    Public Shared Function recalculaPorProducto(Codigo_Producto As String, Codigo_Almacen As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Producto, Codigo_Almacen, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Recalcular(IdAlmacen As Integer, anio As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdAlmacen, anio)
    End Function
End Class
