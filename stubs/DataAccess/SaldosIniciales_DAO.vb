' Stand-in for the data tier: SaldosIniciales_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SaldosIniciales_DAO

    Public Shared Function Actualiza(BE As SaldosIniciales_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Calcular(Anio As Integer, Codigo_Almacen As String, Fecha As Date) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Codigo_Almacen, Fecha)
    End Function

    Public Shared Function ContarRegistro(Codigo_Almacen As String, Anio As Integer, Codigo_Producto As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Anio, Codigo_Producto)
    End Function

    Public Shared Function eliminar(codigo_producto As String, idalmacen As Integer, anio As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), codigo_producto, idalmacen, anio)
    End Function

    Public Shared Function ListarTodos(Codigo_Almacen As Integer, Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Anio)
    End Function

    Public Shared Function Nuevo(BE As SaldosIniciales_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obetener(Codigo_Almacen As String, Anio As Integer, Codigo_Producto As String) As SaldosIniciales_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Anio, Codigo_Producto)
    End Function
End Class
