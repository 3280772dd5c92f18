' Stand-in for the data tier: SeparacionStock_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SeparacionStock_DAO

    Public Shared Function Actualizar(BE As SeparacionStock_BE, TBMov As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBMov)
    End Function

    Public Shared Function Anular(IdSeparacion As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSeparacion, IdAuditoria)
    End Function

    Public Shared Function BuscarEnAlmacen(CODIGO_PRODUCTO As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO)
    End Function

    Public Shared Function BuscarEnSeparacion(CODIGO_PRODUCTO As String, fecha As Date) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), CODIGO_PRODUCTO, fecha)
    End Function

    Public Shared Function Buscar_Cabecera(BE As SeparacionStock_BE, FechaInicio As Date, FechaFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), BE, FechaInicio, FechaFin)
    End Function

    Public Shared Function Buscar_Detalle(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Entregado(IdSeparacion As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdSeparacion, IdAuditoria)
    End Function

    Public Shared Function Listar_Tipos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As SeparacionStock_BE, TBMov As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBMov)
    End Function
End Class
