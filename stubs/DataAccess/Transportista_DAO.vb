' Stand-in for the data tier: Transportista_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Transportista_DAO

    Public Shared Function editar(be As Transportista_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function eliminar(idtransportista As Object) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idtransportista)
    End Function

    Public Shared Function nuevo(be As Transportista_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function traerTransportistaPorID(id As Integer) As Transportista_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTransportistas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
