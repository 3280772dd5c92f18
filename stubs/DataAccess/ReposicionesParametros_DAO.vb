' Stand-in for the data tier: ReposicionesParametros_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesParametros_DAO

    Public Shared Function Actualiza(BE As ReposicionesParametros_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaFamilia(BE As ReposicionesParametros_BE, TBListaBlanca As DataTable, TBRolPedido As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBListaBlanca, TBRolPedido)
    End Function

    Public Shared Function Listar_Categorias(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Lineas_PorCategoria(idCategoria As Integer, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idCategoria, Filtro)
    End Function

    Public Shared Function Listar_Parametro_Categorias(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Parametro_Lineas(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Parametro_Lista_Blanca(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Parametro_Marcas(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Parametro_Rol_Pedido(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Auto(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As ReposicionesParametros_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idparametro As Integer) As ReposicionesParametros_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idparametro)
    End Function
End Class
