' Stand-in for the data tier: ValeAutomatico_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ValeAutomatico_DAO

    Public Shared Function actualizar(BE As ValeAutomatico_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As ValeAutomatico_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerCategoriasPorID(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerMarcasPorID(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerPorID(id As Integer) As ValeAutomatico_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTemporadasPorID(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function ValesAutomaticosAplicacion(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function ValesAutomaticosAplicacionCategoria(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function ValesAutomaticosAplicacionTemporada(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function ValesAutomaticosVigentes(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function
End Class
