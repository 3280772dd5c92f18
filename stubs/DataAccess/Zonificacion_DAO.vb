' Stand-in for the data tier: Zonificacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Zonificacion_DAO

    Public Shared Function editarModulo(idmodulo As Integer, modulo As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idmodulo, modulo)
    End Function

    Public Shared Function editarRuta(idruta As Integer, ruta As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idruta, ruta)
    End Function

    Public Shared Function editarZona(idzona As Integer, zona As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idzona, zona)
    End Function

    Public Shared Function EliminarModulo(idmodulo As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idmodulo)
    End Function

    Public Shared Function EliminarRuta(idruta As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idruta)
    End Function

    Public Shared Function EliminarZona(idzona As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idzona)
    End Function

    Public Shared Function nuevaRuta(zona As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), zona)
    End Function

    Public Shared Function nuevaZona(zona As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), zona)
    End Function

    Public Shared Function nuevoModulo(zona As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), zona)
    End Function

    Public Shared Function traerModulos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerRutas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerZonas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
