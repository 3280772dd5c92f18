' Stand-in for the data tier: SkuClientes_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SkuClientes_DAO

    Public Shared Function eliminar(lista As List(Of SkuCliente_BE)) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), lista)
    End Function

    Public Shared Function nuevo(be As SkuCliente_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoVarios(lista As List(Of SkuCliente_BE)) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), lista)
    End Function

    Public Shared Function traerSkuClientes() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
