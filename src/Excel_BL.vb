' Static entry points that read spreadsheet files into DataTables. Every method takes the file
' name and passes it, along with any extra arguments, unchanged to the Excel_DAO routine of the
' same name, then returns that routine's table. No parsing, validation or error handling happens
' in this class, so column layout, missing-file behaviour and exceptions all come from Excel_DAO.
' Callers choose the method whose routine matches the layout of the sheet they are loading.
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Runtime.InteropServices.Marshal

Public Class Excel_BL
    ''' <summary>
    ''' flag_suma_cantidades defaults to the string "S" when omitted. Whatever value arrives,
    ''' including that default, goes on to Excel_DAO.ListarTodos, which decides how it affects
    ''' quantities.
    ''' </summary>
    Public Shared Function ListarTodos(ByVal NombreArchivo As String, Optional ByVal flag_suma_cantidades As String = "S") As DataTable
        Return Excel_DAO.ListarTodos(NombreArchivo, flag_suma_cantidades)
    End Function
    ''' <summary>
    ''' Like the single-argument methods below, this only forwards NombreArchivo and does not check
    ''' that the file exists or has the expected sheet.
    ''' </summary>
    Public Shared Function ConsignacionTortevex(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.ConsignacionTortevex(NombreArchivo)
    End Function
    Public Shared Function pedidosTortevex(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.pedidosTortevex(NombreArchivo)
    End Function
    Public Shared Function MotorPromocionesDNI(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.MotorPromocionesDNI(NombreArchivo)
    End Function
    Public Shared Function MotorPromocionesProducto(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.MotorPromocionesProducto(NombreArchivo)
    End Function
    Public Shared Function ImportarPlantillaProductoVTEX(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.ImportarPlantillaProductoVTEX(NombreArchivo)
    End Function
    Public Shared Function MotorPromocionesProductoCombos(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.MotorPromocionesProductoCombos(NombreArchivo)
    End Function
    Public Shared Function DetalleProductos(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.DetalleProductos(NombreArchivo)
    End Function
    Public Shared Function skuClientes(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.skuClientes(NombreArchivo)
    End Function
    Public Shared Function importacionTelasSylelix(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionTelasSylelix(NombreArchivo)
    End Function
    ''' <summary>
    ''' The public name ImportacionProducto differs from the DAO routine importacionProducto only in
    ''' casing, and VB identifiers are case-insensitive, so the two resolve to the same DAO member.
    ''' </summary>
    Public Shared Function ImportacionProducto(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionProducto(NombreArchivo)
    End Function
    Public Shared Function importarVentas(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importarVentas(NombreArchivo)
    End Function
    Public Shared Function importacionEtiquetas(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionEtiquetas(NombreArchivo)
    End Function
    Public Shared Function importacionTransferencias(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionTransferencias(NombreArchivo)
    End Function
    Public Shared Function importacionTransferencias2(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionTransferencias2(NombreArchivo)
    End Function
    Public Shared Function importacionLocalProducto(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionLocalProducto(NombreArchivo)
    End Function
    Public Shared Function importacionParametrosTRF(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionParametrosTRF(NombreArchivo)
    End Function
    Public Shared Function importarReposicionesLocalCuota(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importarReposicionesLocalCuota(NombreArchivo)
    End Function
    ''' <summary>
    ''' Carries the same optional flag with the same "S" default as ListarTodos and passes it
    ''' unchanged to Excel_DAO.ImportacionTomaInventario.
    ''' </summary>
    Public Shared Function ImportacionTomaInventario(ByVal NombreArchivo As String, Optional ByVal flag_suma_cantidades As String = "S") As DataTable
        Return Excel_DAO.ImportacionTomaInventario(NombreArchivo, flag_suma_cantidades)
    End Function
    Public Shared Function importacionDistribucionUnidades(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importacionDistribucionUnidades(NombreArchivo)
    End Function
    ''' <summary>
    ''' The casing here differs from Excel_DAO.GeneraDocMasivosImportar, but VB identifiers are
    ''' case-insensitive, so the call binds to that member.
    ''' </summary>
    Public Shared Function GeneraDocMasivosimportar(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.GeneraDocMasivosImportar(NombreArchivo)
    End Function
    Public Shared Function DMVentasEditImportar(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.DMVentasEditImportar(NombreArchivo)
    End Function
    Public Shared Function DMVentasImportar(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.DMVentasImportar(NombreArchivo)
    End Function
    ''' <summary>
    ''' Takes an existing DataTable TB and an integer TipoCarga in addition to the file. Both go to
    ''' Excel_DAO.ImportarPlantillaProd untouched, so how TB is used and what each TipoCarga value
    ''' selects is decided there.
    ''' </summary>
    Public Shared Function ImportarPlantillaProd(ByVal NombreArchivo As String, ByVal TB As DataTable, ByVal TipoCarga As Integer) As DataTable
        Return Excel_DAO.ImportarPlantillaProd(NombreArchivo, TB, TipoCarga)
    End Function
    ''' <summary>
    ''' tipo is a free string passed on as is; this layer does not check it against any fixed set of
    ''' values.
    ''' </summary>
    Public Shared Function ImportarPlantillaTXD(ByVal NombreArchivo As String, ByVal tipo As String) As DataTable
        Return Excel_DAO.ImportarPlantillaTXD(NombreArchivo, tipo)
    End Function
    Public Shared Function ImportarAtributo(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.ImportarAtributo(NombreArchivo)
    End Function
    Public Shared Function importarSuministros(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importarSuministros(NombreArchivo)
    End Function
    Public Shared Function importarBA(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importarBA(NombreArchivo)
    End Function
    Public Shared Function importarFactorImportacionProveedor(ByVal NombreArchivo As String) As DataTable
        Return Excel_DAO.importarFactorImportacionProveedor(NombreArchivo)
    End Function
End Class
