' Stand-in for the data tier: Incidencas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Incidencas_DAO

    Public Shared Function capturarPantalla() As Byte()
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function nuevo(BE As Incidencias_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerIncidencias(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
