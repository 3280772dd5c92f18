' Stand-in for the data tier: Tipo_Cambio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Tipo_Cambio_DAO

    Public Shared Function Actualiza(BE As Tipo_Cambio_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Moneda As String, Fecha As Date) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda, Fecha)
    End Function

    Public Shared Function Listar_Todos(Anio As Integer, Mes As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes)
    End Function

    Public Shared Function Listar_Ultimo_TC(Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio)
    End Function

    Public Shared Function Nuevo(BE As Tipo_Cambio_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Moneda As String, Fecha As Date) As Tipo_Cambio_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda, Fecha)
    End Function

    Public Shared Function Obtener_TC_Comercial(Codigo_Moneda As String, Fecha As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda, Fecha)
    End Function

    Public Shared Function Obtener_TC_Venta(Codigo_Moneda As String, Fecha As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda, Fecha)
    End Function

    Public Shared Function Obtener_Variable(Codigo_Moneda As String, Fecha As Date, Filtro As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda, Fecha, Filtro)
    End Function
End Class
