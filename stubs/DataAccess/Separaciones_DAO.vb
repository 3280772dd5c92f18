' Stand-in for the data tier: Separaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Separaciones_DAO

    Public Shared Function actualizaDetalles(BE As Separaciones_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizaMovimiento(idkardex As Integer, BE As Kardex_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idkardex, BE)
    End Function

    Public Shared Function actualizar(BE As Separaciones_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function analisisSeparaciones() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function buscaDespachosPorID(idseparacion As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idseparacion)
    End Function

    Public Shared Function devolucion(BE As Kardex_BE) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function eliminar(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function nuevo(BE As Separaciones_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerDetalleSeparacionesPorID(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerDetalleSeparacionesPorResponsable(responsable As String, idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), responsable, idalmacen)
    End Function

    Public Shared Function traerSeparaciones(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerSeparacionPorID(id As Integer) As Separaciones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
