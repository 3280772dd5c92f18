' Stand-in for the data tier: ListaPrecio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ListaPrecio_DAO

    Public Shared Function Actualiza(BE As ListaPrecio_BE, TB As DataTable, TBDet As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TB, TBDet)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Cabecera_maestros() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function nuevo(BE As ListaPrecio_BE, TB As DataTable, TBDet As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TB, TBDet)
    End Function

    Public Shared Function Obtener_Cabecera(idlista As Integer) As ListaPrecio_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlista)
    End Function

    Public Shared Function traerListaPreciosDetalle(idlista As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlista)
    End Function

    Public Shared Function traerListaPreciosDetalleItem(idlista As Integer, idprecio As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlista, idprecio, filtro)
    End Function

    Public Shared Function traerListaPreciosDetalleItemMaestros(idlista As Integer, idprecio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlista, idprecio)
    End Function

    Public Shared Function traerListaPreciosDetalleItemOC(numero_orden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), numero_orden)
    End Function

    Public Shared Function traerPrecioPorProducto(idlista As Integer, idprecio As Integer, codigo_producto As String) As Hashtable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idlista, idprecio, codigo_producto)
    End Function

    Public Shared Function traerPreciosPorProducto(codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_producto)
    End Function
End Class
