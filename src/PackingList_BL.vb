' Instance wrapper over PackingList_DAO for packing lists. A list is saved with three companion
' tables for orders, details and packages. It is read back by id through separate traer calls,
' then moved between states or deleted, with each call going straight to the DAO.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data
Public Class PackingList_BL
    Dim DAO As New PackingList_DAO
    ''' <summary>
    ''' nuevo and actualizar take the same three tables in the same order; the Integer from nuevo is
    ''' the DAO's, returned unchanged.
    ''' </summary>
    Public Function nuevo(ByVal BE As PackingList_BE, ByVal TBPackingOrden As DataTable, ByVal TBPackingDetalle As DataTable, ByVal TBPackingBultos As DataTable) As Integer
        Return DAO.nuevo(BE, TBPackingOrden, TBPackingDetalle, TBPackingBultos)
    End Function

    Public Function actualizar(ByVal BE As PackingList_BE, ByVal TBPackingOrden As DataTable, ByVal TBPackingDetalle As DataTable, ByVal TBPackingBultos As DataTable) As Boolean
        Return DAO.actualizar(BE, TBPackingOrden, TBPackingDetalle, TBPackingBultos)
    End Function

    ''' <summary>
    ''' Declared without As, so it returns Object; callers must cast the date-range result
    ''' themselves.
    ''' </summary>
    Public Function traerPackingList(ByVal desde As Date, ByVal hasta As Date)
        Return DAO.traerPackingList(desde, hasta)
    End Function

    Public Function traerComprasPackingOrden(ByVal idpacking As Integer) As DataTable
        Return DAO.traerComprasPackingOrden(idpacking)
    End Function

    Public Function traerComprasPackingDetalle(ByVal idpacking As Integer) As DataTable
        Return DAO.traerComprasPackingDetalle(idpacking)
    End Function
    Public Function traerComprasPackingBultos(ByVal idpacking As Integer) As DataTable
        Return DAO.traerComprasPackingBultos(idpacking)
    End Function

    Public Function traerPackingListId(ByVal idpacking As Integer) As PackingList_BE
        Return DAO.traerPackingListId(idpacking)
    End Function

    Public Function traerResultados(ByVal idpacking As Integer) As DataTable
        Return DAO.traerResultados(idpacking)
    End Function
    Public Function cambiarEstado(ByVal id As Integer, ByVal idauditoria As Integer, ByVal codigo_estado As String, ByVal glosa As String) As Boolean
        Return DAO.cambiarEstado(id, idauditoria, codigo_estado, glosa)
    End Function

    ''' <summary>
    ''' eliminar requires idauditoria as well as the packing id.
    ''' </summary>
    Public Function eliminar(ByVal idpacking As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.eliminar(idpacking, idauditoria)
    End Function

End Class
