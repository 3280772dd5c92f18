' Stand-in for the data tier: LugarEntrega_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class LugarEntrega_DAO

    Public Shared Function actualiza(be As LugarEntrega_BE) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function eliminar(idLugarEntrega As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idLugarEntrega)
    End Function

    Public Shared Function nuevo(be As LugarEntrega_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function traerLugarEntregaID(idLugarEntrega As Object) As LugarEntrega_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idLugarEntrega)
    End Function

    Public Shared Function traerLugaresEntrega() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
