' Stand-in for the data tier: Canal_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Canal_DAO

    Public Shared Function actualizar(BE As Canal_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function eliminar(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function nuevo(BE As Canal_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerCanales() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerCanales(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerCanalPoriD(id As Integer) As Canal_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
