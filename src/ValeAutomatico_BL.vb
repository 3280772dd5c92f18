' Each instance holds one ValeAutomatico_DAO and forwards calls to it. The calls cover writes on
' one record, listings by id or date range, and per-sucursal queries.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Imports System.Data
Public Class ValeAutomatico_BL
    ''' <summary>
    ''' Created with the BL instance and shared by all methods, so each method call goes through the
    ''' same DAO object.
    ''' </summary>
    Dim DAO As New ValeAutomatico_DAO

    Public Function nuevo(BE As ValeAutomatico_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(BE As ValeAutomatico_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    ''' <summary>
    ''' Takes idauditoria as well as the id, while eliminar takes only the id.
    ''' </summary>
    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(id As Integer) As ValeAutomatico_BE
        Return DAO.traerPorID(id)
    End Function

    ''' <summary>
    ''' desde and hasta are forwarded unchecked, so a reversed range goes to the DAO as given.
    ''' </summary>
    Public Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function
    ''' <summary>
    ''' The three ...PorID listings take the same id and return separate DataTables from separate
    ''' DAO calls.
    ''' </summary>
    Public Function traerMarcasPorID(id As Integer) As DataTable
        Return DAO.traerMarcasPorID(id)
    End Function
    Public Function traerTemporadasPorID(id As Integer) As DataTable
        Return DAO.traerTemporadasPorID(id)
    End Function
    Public Function traerCategoriasPorID(id As Integer) As DataTable
        Return DAO.traerCategoriasPorID(id)
    End Function
    ''' <summary>
    ''' The four Vales... methods each take only idsucursal and return their own DAO DataTable;
    ''' nothing here combines their results.
    ''' </summary>
    Public Function ValesAutomaticosVigentes(idsucursal As Integer) As DataTable
        Return DAO.ValesAutomaticosVigentes(idsucursal)
    End Function
    Public Function ValesAutomaticosAplicacion(idsucursal As Integer) As DataTable
        Return DAO.ValesAutomaticosAplicacion(idsucursal)
    End Function
    Public Function ValesAutomaticosAplicacionCategoria(idsucursal As Integer) As DataTable
        Return DAO.ValesAutomaticosAplicacionCategoria(idsucursal)
    End Function
    Public Function ValesAutomaticosAplicacionTemporada(idsucursal As Integer) As DataTable
        Return DAO.ValesAutomaticosAplicacionTemporada(idsucursal)
    End Function
End Class
