' Stand-in for the data tier: TipoPrecio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class TipoPrecio_DAO

    Public Shared Function actualiza(be As TipoPrecio_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevo(BE As TipoPrecio_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerPrecioPorID(idprecio As Integer) As TipoPrecio_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idprecio)
    End Function

    Public Shared Function traerPrecios() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
