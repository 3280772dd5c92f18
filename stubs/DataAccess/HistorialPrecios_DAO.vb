' Stand-in for the data tier: HistorialPrecios_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class HistorialPrecios_DAO

    Public Shared Function HistorialPreciosPorProductoPorFecha(codigo_producto As String, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, desde, hasta)
    End Function

    Public Shared Function HistorialPreciosPorProductoPorFechaMostrarTodo(codigo_producto As String, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto, desde, hasta)
    End Function

    Public Shared Function TendenciaPrecios(desde As Date, hasta As Date, idpersona As Integer, codigo_producto As String, codigo_moneda As String, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idpersona, codigo_producto, codigo_moneda, filtro)
    End Function
End Class
