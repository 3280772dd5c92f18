' Stand-in for the data tier: Centro_Costo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Centro_Costo_DAO

    Public Shared Function Actualiza_Cabecera(BE As Centro_Costo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Detalles(BE As Centro_Costo_BE.DetalleBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Detalles_Destino_Contable(BE As DetalleDestinoContableBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro_Detalles(Centro_Costo As String, IdCC As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Centro_Costo, IdCC)
    End Function

    Public Shared Function Contar_Registro_Enpresa(IdCC As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCC)
    End Function

    Public Shared Function Elimina_Detalles(IdCC As Integer, Centro_Costo As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdCC, Centro_Costo)
    End Function

    Public Shared Function Elimina_Empresa(IdCC As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdCC)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(IdCC As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCC)
    End Function

    Public Shared Function Listar_Todos_Empresa() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Detalles(IdCC As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCC)
    End Function

    Public Shared Function Lista_CB_Empresa() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Factor() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Peso(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo_Cabecera(BE As Centro_Costo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Detalles(BE As Centro_Costo_BE.DetalleBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Detalles_Destino_Contable(BE As DetalleDestinoContableBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Empresa(BE As EmpresaBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener_Cabecera(IdCC As Integer) As Centro_Costo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCC)
    End Function

    Public Shared Function Obtener_Detalles(IdCC As Integer, Centro_Costo As String) As Centro_Costo_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCC, Centro_Costo)
    End Function

    Public Shared Function Obtener_Detalles_Destino_Contable(IdCC As Integer, Centro_Costo As String, IdPlancontable As Integer) As DetalleDestinoContableBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCC, Centro_Costo, IdPlancontable)
    End Function

    Public Shared Function Obtener_Top_Detalles() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
