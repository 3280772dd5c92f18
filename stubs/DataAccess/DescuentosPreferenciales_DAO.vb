' Stand-in for the data tier: DescuentosPreferenciales_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DescuentosPreferenciales_DAO

    Public Shared Function actualizar(BE As DescuentosPreferenciales_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(Id As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Id, IdAuditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As DescuentosPreferenciales_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerDesctosPorCategoria(idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function traerDesctosPorMarca(idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function traerDesctosPorMarcaCategoria(idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function traerDesctosPorMarcaPorCategoria(idpersona As Integer, codigo_marca As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona, codigo_marca)
    End Function

    Public Shared Function traerPorID(id As Integer) As DescuentosPreferenciales_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function verificarCumple(id As Integer, codigo_marca_sucursal As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id, codigo_marca_sucursal)
    End Function
End Class
