' Stand-in for the data tier: Documento_Separacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Separacion_DAO

    Public Shared Function Anula(Codigo_Movimiento_Sep As Integer, Motivo_Anulacion As String, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Sep, Motivo_Anulacion, IdAuditoria)
    End Function

    Public Shared Function ListarTodos(Codigo_Auxiliar As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Auxiliar)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Incio As Date, Fecha_Fin As Date, Flag_Fecha_Recojo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Flag_Fecha_Recojo)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Movimiento_Sep As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento_Sep)
    End Function

    Public Shared Function Listar_Todos_Detalles(Fecha_Incio As Date, Fecha_Fin As Date, Flag_Fecha_Recojo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Flag_Fecha_Recojo)
    End Function

    Public Shared Function Nuevo(BE As Documento_Separacion_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
