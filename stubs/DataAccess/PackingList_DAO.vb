' Stand-in for the data tier: PackingList_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class PackingList_DAO

    Public Shared Function actualizar(BE As PackingList_BE, TBPackingOrden As DataTable, TBPackingDetalle As DataTable, TBPackingBultos As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBPackingOrden, TBPackingDetalle, TBPackingBultos)
    End Function

    Public Shared Function cambiarEstado(id As Integer, idauditoria As Integer, codigo_estado As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria, codigo_estado, glosa)
    End Function

    Public Shared Function eliminar(idpacking As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idpacking, idauditoria)
    End Function

    Public Shared Function nuevo(BE As PackingList_BE, TBPackingOrden As DataTable, TBPackingDetalle As DataTable, TBPackingBultos As DataTable) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBPackingOrden, TBPackingDetalle, TBPackingBultos)
    End Function

    Public Shared Function traerComprasPackingBultos(idpacking As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpacking)
    End Function

    Public Shared Function traerComprasPackingDetalle(idpacking As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpacking)
    End Function

    Public Shared Function traerComprasPackingOrden(idpacking As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpacking)
    End Function

    Public Shared Function traerPackingList(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerPackingListId(idpacking As Integer) As PackingList_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpacking)
    End Function

    Public Shared Function traerResultados(idpacking As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpacking)
    End Function
End Class
