' Stand-in for the data tier: Imagen_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Imagen_DAO

    Public Shared Function Actualiza(IDImagen As Integer, Imagen As Byte()) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDImagen, Imagen)
    End Function

    Public Shared Function Obtener(Tipo As Definiciones.eTipoImagen, IDIndice As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo, IDIndice)
    End Function
End Class
