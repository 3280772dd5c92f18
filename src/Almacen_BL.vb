' Gives callers static warehouse operations, each forwarding its arguments unchanged to the
' matching shared member of Almacen_DAO and returning that result as is. Listing methods return
' DataTables, Obtener returns one Almacen_BE, and Nuevo and Actualiza save a warehouse together
' with its categories, movements, users, companies and queue rows in a single call. No state is
' kept between calls, so the methods can be called in any order; every rule and query lives in the
' data-access layer.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Almacen_BL
    Public Shared Function Listar_Todos_Consignacion() As DataTable
        Return Almacen_DAO.Listar_Todos_Consignacion()
    End Function
    Public Shared Function Listar_Todos() As DataTable
        Return Almacen_DAO.Listar_Todos()
    End Function
    Public Shared Function Listar_Todos_Movimientos() As DataTable
        Return Almacen_DAO.Listar_Todos_Movimientos
    End Function
    ''' <summary>
    ''' Declared without an access modifier, so it is Public like the others; it is also Shared and
    ''' needs no instance.
    ''' </summary>
    Shared Function traerTodosCorp() As DataTable
        Return Almacen_DAO.traerTodosCorp()
    End Function

    Shared Function traerTodosSB() As DataTable
        Return Almacen_DAO.traerTodosSB()
    End Function
    ''' <summary>
    ''' Movements and categories travel as strings while users, companies and queues go as
    ''' DataTables; all six reach the DAO in one call, whose Boolean is returned unchanged.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Almacen_BE, ByVal movimientos As String, ByVal categorias As String, ByVal usuarios As DataTable, ByVal TBEmpresas As DataTable, _
                                 ByVal TBAlmacenesColas As DataTable) As Boolean
        Return Almacen_DAO.Nuevo(BE, movimientos, categorias, usuarios, TBEmpresas, TBAlmacenesColas)
    End Function
    Public Shared Function Obtener(ByVal IdAlmacen As Integer) As Almacen_BE
        Return Almacen_DAO.Obtener(IdAlmacen)
    End Function
    ''' <summary>
    ''' Takes the same data as Nuevo but with categories before movements, and both are strings, so
    ''' positional callers must not swap cat and mov.
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Almacen_BE, ByVal cat As String, ByVal mov As String, ByVal TBUsuarios As DataTable, ByVal TBEmpresas As DataTable, ByVal TBAlmacenesColas As DataTable) As Boolean
        Return Almacen_DAO.Actualiza(BE, cat, mov, TBUsuarios, TBEmpresas, TBAlmacenesColas)
    End Function
    Public Shared Function Lista_CB(Optional ByVal todos As Boolean = False, Optional ByVal filtro As String = "", Optional ByVal Ind As Integer = 0) As DataTable
        Return Almacen_DAO.Lista_CB(todos, filtro, Ind)
    End Function
    Public Shared Function Lista_CB_Externo(Optional ByVal todos As Boolean = False, Optional ByVal filtro As String = "", Optional ByVal Ind As Integer = 0) As DataTable
        Return Almacen_DAO.Lista_CB_Externo(todos, filtro, Ind)
    End Function
    ''' <summary>
    ''' Calls the same DAO member as Lista_CB with the same arguments, so the two return the same
    ''' table.
    ''' </summary>
    Public Shared Function Lista_CB_tt(Optional ByVal todos As Boolean = False, Optional ByVal filtro As String = "", Optional ByVal Ind As Integer = 0) As DataTable
        Return Almacen_DAO.Lista_CB(todos, filtro, Ind)
    End Function

    ''' <summary>
    ''' Always supplies 0 as the DAO's third argument; callers choose only the entry or exit kind
    ''' and the warehouse.
    ''' </summary>
    Public Shared Function Obtener_Numero_Documento(ByVal Ingreso_Egreso As String, ByVal IdAlmacen As Integer) As Integer
        Return Almacen_DAO.Obtener_Numero_Documento(Ingreso_Egreso, IdAlmacen, 0)
    End Function
    Public Shared Function ConsultarStockPorAlmacenPorCodigo(ByVal idAlmacen As Integer, ByVal codigo_producto As String) As Decimal
        Return Almacen_DAO.consultarStockPorAlmacenPorCodigo(idAlmacen, codigo_producto)
    End Function
    Public Shared Function traerAlmecenesPorUsuario(ByVal idalmacen As Integer, ByVal codigo_usuario As String) As DataTable
        Return Almacen_DAO.traerAlmecenesPorUsuario(idalmacen, codigo_usuario)
    End Function
    Public Shared Function categoriasPorAlmacen(ByVal idalmacen As Integer) As DataTable
        Return Almacen_DAO.categoriasPorAlmacen(idalmacen)
    End Function
    Public Shared Function empresasPorAlmacen(ByVal idalmacen As Integer) As DataTable
        Return Almacen_DAO.empresasPorAlmacen(idalmacen)
    End Function
    ''' <summary>
    ''' idalmacen has no declared type, so it is Object here and reaches the DAO as whatever the
    ''' caller passed; the same holds for the two methods below.
    ''' </summary>
    Public Shared Function almacenesProyectos(ByVal idalmacen) As DataTable
        Return Almacen_DAO.almacenesProyectos(idalmacen)
    End Function
    Public Shared Function almacenesFrentes(ByVal idalmacen) As DataTable
        Return Almacen_DAO.almacenesFrentes(idalmacen)
    End Function
    Public Shared Function almacenesColas(ByVal idalmacen) As DataTable
        Return Almacen_DAO.almacenesColas(idalmacen)
    End Function
    Public Shared Function almacenesColasPorIdmovimiento(ByVal idalmacen As Integer, ByVal idmovimiento As Integer) As DataTable
        Return Almacen_DAO.almacenesColasPorIdmovimiento(idalmacen, idmovimiento)
    End Function
    Public Shared Function almacenesSucursales() As DataTable
        Return Almacen_DAO.almacenesSucursales()
    End Function

    Public Shared Function consultarStockPorAlmacen(ByVal idAlmacen As Integer) As DataTable
        Return Almacen_DAO.consultarStockPorAlmacen(idAlmacen)
    End Function

    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Almacen_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Lista_CB_AnalisisTRF() As DataTable
        Return Almacen_DAO.Lista_CB_AnalisisTRF()
    End Function
End Class
