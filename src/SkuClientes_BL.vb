' Instance wrapper over a SkuClientes_DAO created for each object. It offers single and batch
' inserts of SkuCliente_BE items, a full listing and a batch delete, each returning the DAO result
' unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class SkuClientes_BL
    Dim DAO As New SkuClientes_DAO
    Public Function nuevoVarios(lista As List(Of SkuCliente_BE)) As Boolean
        Return DAO.nuevoVarios(lista)
    End Function
    Public Function nuevo(be As SkuCliente_BE) As Boolean
        Return DAO.nuevo(be)
    End Function
    Public Function traerSkuClientes() As DataTable
        Return DAO.traerSkuClientes()
    End Function
    ''' <summary>
    ''' Deletion takes a whole list in one call, as nuevoVarios does for inserts.
    ''' </summary>
    Public Function eliminar(lista As List(Of SkuCliente_BE)) As Boolean
        Return DAO.eliminar(lista)
    End Function

End Class
