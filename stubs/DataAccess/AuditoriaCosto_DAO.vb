' Stand-in for the data tier: AuditoriaCosto_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class AuditoriaCosto_DAO

    Public Shared Function ActualizarCostosProductoDetalle(Fecha As Date, codigo_producto As String, idalmacen As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha, codigo_producto, idalmacen)
    End Function

    Public Shared Function ActualizarCostosUnitarios(desde As Date, hasta As Date, codigo_producto As String, idalmacen As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), desde, hasta, codigo_producto, idalmacen)
    End Function

    Public Shared Function GetLogAuditoriaCostoEstadistica(desde As Date, hasta As Date, filtro As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function GetProductoParaReprocesarCosto(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Sub InsertarAuditoriaSaldo(TBDet As DataTable, Fecha_Incio As Date, Fecha_Fin As Date, marca As Object, categoria As Object, linea As Object, flag_automatico As String)
        BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TBDet, Fecha_Incio, Fecha_Fin, marca, categoria, linea, flag_automatico)
    End Sub

    Public Shared Function Listar_Detalle(desde As Date, hasta As Date, marca As String, categoria As String, linea As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, marca, categoria, linea)
    End Function
End Class
