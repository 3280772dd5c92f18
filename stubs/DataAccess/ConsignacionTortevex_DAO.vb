' Stand-in for the data tier: ConsignacionTortevex_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ConsignacionTortevex_DAO

    Public Shared Function nuevo(BE As ConsignacionTortevex_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerConsignaciones(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerConsignacionPorID(id As Integer) As ConsignacionTortevex_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerDetalleConsignacionPorID(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
