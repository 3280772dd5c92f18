' Stand-in for the data tier: ReposicionesLocal_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesLocal_DAO

    Public Shared Function Actualiza(BE As ReposicionesLocal_BE, lunes As Char, martes As Char, miercoles As Char, jueves As Char, viernes As Char, sabado As Char, domingo As Char) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, lunes, martes, miercoles, jueves, viernes, sabado, domingo)
    End Function

    Public Shared Function Anular(idLocal As String, idEmpresa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idLocal, idEmpresa)
    End Function

    Public Shared Function CargarRutas(codigo As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo)
    End Function

    Public Shared Function Listar_Locales(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Locales_Difer_Corner_CD(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Categorias(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Cuotas(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Temporadas(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Temporadas2(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function NuevaCategoria(BE As ReposicionesLocal_BE.CategoriasBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function NuevaLinea(BE As ReposicionesLocal_BE.LineasBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function NuevaTemporada(BE As ReposicionesLocal_BE.TemporadasBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo(BE As ReposicionesLocal_BE, lunes As Char, martes As Char, miercoles As Char, jueves As Char, viernes As Char, sabado As Char, domingo As Char) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, lunes, martes, miercoles, jueves, viernes, sabado, domingo)
    End Function

    Public Shared Function Obtener(idlocal As Integer) As ReposicionesLocal_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlocal)
    End Function

    Public Shared Function Obtener_Almacen(idSucursal As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idSucursal)
    End Function

    Public Shared Function Obtener_AlmacenXCodigo(Codigo As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo)
    End Function

    Public Shared Function Obtener_LocalxCodigo(Codigo As String) As ReposicionesLocal_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo)
    End Function

    Public Shared Function STOCK_MAYORISTA(CODIGO_PRODUCTO As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO)
    End Function

    Public Shared Function traerCategoriasPorLocal(idlocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlocal)
    End Function

    Public Shared Function traerDireccionEntrega(IdLocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdLocal)
    End Function

    Public Shared Function TraerLineasPorCategoria(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerLineasPorLocal(idlocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlocal)
    End Function

    Public Shared Function traerLocalPorPersona(idPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerMarcas(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerMarcasPorLocal(idlocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlocal)
    End Function

    Public Shared Function TraerMarcasPorTemporada(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerTemporadasPorLocal(idlocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlocal)
    End Function

    Public Shared Function traerTiendas(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerTiendasPorMarca(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerTiendasPorMarca2(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerTiendasPorTemporada(secuencia As Integer, iditem_temporada As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), secuencia, iditem_temporada)
    End Function
End Class
