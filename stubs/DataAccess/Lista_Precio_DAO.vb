' Stand-in for the data tier: Lista_Precio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Lista_Precio_DAO

    Public Shared Function Actualiza(BE As Lista_Precio_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza(Codigo_Lista As Integer, Codigo_Lista_SC As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Lista_SC)
    End Function

    Public Shared Function Actualiza(BE As Object, TablaPro As DataTable, TablaGen As DataTable, TablaLinea As DataTable, TablaTemp As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TablaPro, TablaGen, TablaLinea, TablaTemp)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Descuentos_Linea(Codigo_Lista As Integer, Codigo_Categoria As String, Codigo_Linea As String(), Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Categoria, Codigo_Linea, Flag_SC)
    End Function

    Public Shared Function Listar_Todos_Descuentos_Temporada(Codigo_Lista As Integer, Codigo_Temporada As String(), Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Temporada, Flag_SC)
    End Function

    Public Shared Function Listar_Todos_Detalles_Genericos(Codigo_Lista As Integer, Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, Flag_SC)
    End Function

    Public Shared Function Listar_Todos_Detalles_Productos(Codigo_Lista As Integer, Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Temporada As String(), Codigo_Marca As String(), Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca, Filtro, Tipo_Busqueda, Flag_SC)
    End Function

    Public Shared Function Lista_CB(Flag_SC As Boolean, Flag_Todos As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC, Flag_Todos)
    End Function

    Public Shared Function Nuevo(BE As Lista_Precio_BE, TablaPro As DataTable, TablaGen As DataTable, TablaLinea As DataTable, TablaTemp As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TablaPro, TablaGen, TablaLinea, TablaTemp)
    End Function

    Public Shared Function Obener_Dscto(Codigo_Lista As Integer, Codigo_Producto As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Producto)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Lista As Integer) As Lista_Precio_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista)
    End Function

    Public Shared Function Obtener_Precio_ME(Codigo_Lista As Integer, Codigo_Producto As String, tipo_precio As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Producto, tipo_precio)
    End Function

    Public Shared Function Obtener_Precio_MN(Codigo_Lista As Integer, Codigo_Producto As String, tipo_precio As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Codigo_Producto, tipo_precio)
    End Function
End Class
