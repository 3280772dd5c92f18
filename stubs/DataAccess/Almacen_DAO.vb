' Stand-in for the data tier: Almacen_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Almacen_DAO

    Public Shared Function Actualiza(BE As Almacen_BE, cat As String, mov As String, TBUsuarios As DataTable, TBEmpresas As DataTable, TBAlmacenesColas As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, cat, mov, TBUsuarios, TBEmpresas, TBAlmacenesColas)
    End Function

    Public Shared Function almacenesColas(idalmacen As Object) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function almacenesColasPorIdmovimiento(idalmacen As Integer, idmovimiento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, idmovimiento)
    End Function

    Public Shared Function almacenesFrentes(idalmacen As Object) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function almacenesProyectos(idalmacen As Object) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function almacenesSucursales() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function categoriasPorAlmacen(idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function consultarStockPorAlmacen(idAlmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idAlmacen)
    End Function

    Public Shared Function consultarStockPorAlmacenPorCodigo(idAlmacen As Integer, codigo_producto As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idAlmacen, codigo_producto)
    End Function

    Public Shared Function empresasPorAlmacen(idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Listar_Todos_Consignacion() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Movimientos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(todos As Boolean, filtro As String, Ind As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), todos, filtro, Ind)
    End Function

    Public Shared Function Lista_CB_AnalisisTRF() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Externo(todos As Boolean, filtro As String, Ind As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), todos, filtro, Ind)
    End Function

    Public Shared Function Nuevo(BE As Almacen_BE, movimientos As String, categorias As String, usuarios As DataTable, TBEmpresas As DataTable, TBAlmacenesColas As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, movimientos, categorias, usuarios, TBEmpresas, TBAlmacenesColas)
    End Function

    Public Shared Function Obtener(IdAlmacen As Integer) As Almacen_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAlmacen)
    End Function

    Public Shared Function Obtener_Numero_Documento(Ingreso_Egreso As String, IdAlmacen As Integer, Valor As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Ingreso_Egreso, IdAlmacen, Valor)
    End Function

    Public Shared Function traerAlmecenesPorUsuario(idalmacen As Integer, codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, codigo_usuario)
    End Function

    Public Shared Function traerTodosCorp() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerTodosSB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
