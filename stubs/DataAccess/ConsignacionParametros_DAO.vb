' Stand-in for the data tier: ConsignacionParametros_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ConsignacionParametros_DAO

    Public Shared Function actualizar(BE As ConsignacionParametros_BE, TBMarca As DataTable, TBCategoria As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBMarca, TBCategoria)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As ConsignacionParametros_BE, TBMarca As DataTable, TBCategoria As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBMarca, TBCategoria)
    End Function

    Public Shared Function traerCategoria(idconsignacion_parametro As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idconsignacion_parametro)
    End Function

    Public Shared Function traerMarca(idconsignacion_parametro As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idconsignacion_parametro)
    End Function

    Public Shared Function traerPorID(id As Integer) As ConsignacionParametros_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
