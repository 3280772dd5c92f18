' Shared facade over ReposicionesLocal_DAO: every method forwards its arguments to the DAO member
' of the same name and returns the DAO's DataTable, entity, Integer or Boolean unchanged. No state
' is kept and nothing is validated, so filter strings, ids and codes reach the DAO exactly as the
' caller built them. Reads are listings filtered by a text argument or lookups keyed by idlocal,
' idSucursal, a code or a product code. Writes insert or update a local and insert entries of the
' nested ReposicionesLocal_BE types.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class ReposicionesLocal_BL
    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Todos(Filtro)
    End Function
    Public Shared Function Listar_Locales(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Locales(Filtro)
    End Function
    Public Shared Function Listar_Todos_Cuotas(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Todos_Cuotas(Filtro)
    End Function
    Public Shared Function Listar_Todos_Temporadas(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Todos_Temporadas(Filtro)
    End Function
    ''' <summary>
    ''' The numbered variants call separate DAO methods, so any difference between
    ''' Listar_Todos_Temporadas and Listar_Todos_Temporadas2 comes from the DAO.
    ''' </summary>
    Public Shared Function Listar_Todos_Temporadas2(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Todos_Temporadas2(Filtro)
    End Function
    Public Shared Function Listar_Todos_Categorias(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Todos_Categorias(Filtro)
    End Function
    Public Shared Function TraerLineasPorCategoria(filtro As String) As DataTable
        Return ReposicionesLocal_DAO.TraerLineasPorCategoria(filtro)
    End Function
    ''' <summary>
    ''' TemporadasBE, CategoriasBE and LineasBE, all nested in ReposicionesLocal_BE, each go to
    ''' their own DAO insert, and the Boolean is the DAO's result.
    ''' </summary>
    Public Shared Function NuevaTemporada(BE As ReposicionesLocal_BE.TemporadasBE) As Boolean
        Return ReposicionesLocal_DAO.NuevaTemporada(BE)
    End Function
    Public Shared Function NuevaCategoria(BE As ReposicionesLocal_BE.CategoriasBE) As Boolean
        Return ReposicionesLocal_DAO.NuevaCategoria(BE)
    End Function
    Public Shared Function NuevaLinea(BE As ReposicionesLocal_BE.LineasBE) As Boolean
        Return ReposicionesLocal_DAO.NuevaLinea(BE)
    End Function

    ''' <summary>
    ''' The seven Char arguments, one per weekday from lunes to domingo, travel beside the entity
    ''' rather than inside it; which Char values count as set is decided by the DAO, not checked
    ''' here.
    ''' </summary>
    Public Shared Function Nuevo(BE As ReposicionesLocal_BE, lunes As Char, martes As Char, miercoles As Char, jueves As Char, viernes As Char, sabado As Char, domingo As Char) As Boolean
        Return ReposicionesLocal_DAO.Nuevo(BE, lunes, martes, miercoles, jueves, viernes, sabado, domingo)
    End Function

    Public Shared Function Obtener(idlocal As Integer) As ReposicionesLocal_BE
        Return ReposicionesLocal_DAO.Obtener(idlocal)
    End Function
    ''' <summary>
    ''' Returns the DAO's Integer for one idSucursal; the value that means no match is defined by
    ''' the DAO.
    ''' </summary>
    Public Shared Function Obtener_Almacen(idSucursal As Integer) As Integer
        Return ReposicionesLocal_DAO.Obtener_Almacen(idSucursal)
    End Function
    ''' <summary>
    ''' Gives the same kind of Integer result as Obtener_Almacen, but keyed by a String code instead
    ''' of idSucursal.
    ''' </summary>
    Public Shared Function Obtener_AlmacenXCodigo(Codigo As String) As Integer
        Return ReposicionesLocal_DAO.Obtener_AlmacenXCodigo(Codigo)
    End Function
    ''' <summary>
    ''' Looks up a local by its String code rather than by idlocal as Obtener does, and returns the
    ''' same entity type.
    ''' </summary>
    Public Shared Function Obtener_LocalxCodigo(Codigo As String) As ReposicionesLocal_BE
        Return ReposicionesLocal_DAO.Obtener_LocalxCodigo(Codigo)
    End Function

    ''' <summary>
    ''' Mirrors Nuevo: the same seven weekday Char flags go with the entity, so callers pass them
    ''' again on each update.
    ''' </summary>
    Public Shared Function Actualiza(BE As ReposicionesLocal_BE, lunes As Char, martes As Char, miercoles As Char, jueves As Char, viernes As Char, sabado As Char, domingo As Char) As Boolean
        Return ReposicionesLocal_DAO.Actualiza(BE, lunes, martes, miercoles, jueves, viernes, sabado, domingo)
    End Function
    Public Shared Function traerLocalPorPersona(idPersona As Integer) As DataTable
        Return ReposicionesLocal_DAO.traerLocalPorPersona(idPersona)
    End Function
    Public Shared Function traerMarcasPorLocal(idlocal As Integer) As DataTable
        Return ReposicionesLocal_DAO.traerMarcasPorLocal(idlocal)
    End Function
    Public Shared Function traerCategoriasPorLocal(idlocal As Integer) As DataTable
        Return ReposicionesLocal_DAO.traerCategoriasPorLocal(idlocal)
    End Function
    Public Shared Function traerTemporadasPorLocal(idlocal As Integer) As DataTable
        Return ReposicionesLocal_DAO.traerTemporadasPorLocal(idlocal)
    End Function
    ''' <summary>
    ''' The DAO member is spelled TraerLineasPorLocal; Visual Basic names ignore case, so this is
    ''' the same method.
    ''' </summary>
    Public Shared Function traerLineasPorLocal(idlocal As Integer) As DataTable
        Return ReposicionesLocal_DAO.TraerLineasPorLocal(idlocal)
    End Function
    ''' <summary>
    ''' secuencia and iditem_temporada are both Integers forwarded in that order, so swapping them
    ''' would still compile.
    ''' </summary>
    Public Shared Function traerTiendasPorTemporada(secuencia As Integer, iditem_temporada As Integer) As DataTable
        Return ReposicionesLocal_DAO.traerTiendasPorTemporada(secuencia, iditem_temporada)
    End Function
    Public Shared Function traerMarcas(filtro As String) As DataTable
        Return ReposicionesLocal_DAO.traerMarcas(filtro)
    End Function
    Public Shared Function traerDireccionEntrega(IdLocal As Integer) As DataTable
        Return ReposicionesLocal_DAO.traerDireccionEntrega(IdLocal)
    End Function
    Public Shared Function CargarRutas(codigo As String) As DataTable
        Return ReposicionesLocal_DAO.CargarRutas(codigo)
    End Function
    Public Shared Function traerTiendasPorMarca(filtro As String) As DataTable
        Return ReposicionesLocal_DAO.traerTiendasPorMarca(filtro)
    End Function
    ''' <summary>
    ''' Like the other numbered variants, this calls its own DAO method rather than reusing
    ''' traerTiendasPorMarca.
    ''' </summary>
    Public Shared Function traerTiendasPorMarca2(filtro As String) As DataTable
        Return ReposicionesLocal_DAO.traerTiendasPorMarca2(filtro)
    End Function
    Public Shared Function traerTiendas(filtro As String) As DataTable
        Return ReposicionesLocal_DAO.traerTiendas(filtro)
    End Function

    Public Shared Function TraerMarcasPorTemporada(filtro As String) As DataTable
        Return ReposicionesLocal_DAO.TraerMarcasPorTemporada(filtro)
    End Function
    Public Shared Function Listar_Locales_Difer_Corner_CD(Filtro As String) As DataTable
        Return ReposicionesLocal_DAO.Listar_Locales_Difer_Corner_CD(Filtro)
    End Function
    ''' <summary>
    ''' idLocal and idEmpresa arrive as Strings, although Obtener takes idlocal as an Integer, and
    ''' are forwarded without conversion.
    ''' </summary>
    Public Shared Function Anular(idLocal As String, idEmpresa As String) As Boolean
        Return ReposicionesLocal_DAO.Anular(idLocal, idEmpresa)
    End Function
    ''' <summary>
    ''' Returns the DAO's Integer result for one product code.
    ''' </summary>
    Public Shared Function STOCK_MAYORISTA(CODIGO_PRODUCTO As String) As Integer
        Return ReposicionesLocal_DAO.STOCK_MAYORISTA(CODIGO_PRODUCTO)
    End Function


End Class
