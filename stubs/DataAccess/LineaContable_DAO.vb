' Stand-in for the data tier: LineaContable_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class LineaContable_DAO

    Public Shared Function actualizar(BE As LineaContable_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As LineaContable_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerCuentasPorID(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerDetalleCuentasPorID(id As Integer, anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id, anio)
    End Function

    Public Shared Function traerLineaContablePoriD(id As Integer) As LineaContable_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerLineasContables(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
