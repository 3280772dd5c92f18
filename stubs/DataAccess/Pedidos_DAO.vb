' Stand-in for the data tier: Pedidos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Pedidos_DAO

    Public Shared Function actualizar(BE As Pedidos_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualiza_agencia(BE As Pedido_Agencia_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualiza_agencia2(BE As Pedido_Agencia_BE, TB As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TB)
    End Function

    Public Shared Function analisisPedido(desde As Date, hasta As Date, idpersona As Integer, idzona As Integer, IDPEDIDO_TIPO As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idpersona, idzona, IDPEDIDO_TIPO)
    End Function

    Public Shared Function analisisPedido2(desde As Date, hasta As Date, idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idpersona)
    End Function

    Public Shared Function Anula(idpedido As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpedido, IdAuditoria)
    End Function

    Public Shared Function Anula2(IDORDER As Integer, IDECOMMERCE As Integer, idpedido As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDORDER, IDECOMMERCE, idpedido, IdAuditoria)
    End Function

    Public Shared Function aprobarPedido(idpedido As Integer, idAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpedido, idAuditoria)
    End Function

    Public Shared Function atiendePedido(idpedido As Integer, idauditoria As Integer, transaction As IDbTransaction) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpedido, idauditoria, transaction)
    End Function

    Public Shared Function cambiaEstado(idpedido As Integer, idauditoria As Integer, codigo_estado As String, glosa As String, campos_adicionales As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpedido, idauditoria, codigo_estado, glosa, campos_adicionales)
    End Function

    Public Shared Function desaprobarPedido(idpedido As Integer, idAuditoria As Integer, mensaje As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpedido, idAuditoria, mensaje)
    End Function

    Public Shared Function desaprobarPedido2(IDORDER As Integer, IDECOMMERCE As Integer, idpedido As Integer, idAuditoria As Integer, mensaje As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDORDER, IDECOMMERCE, idpedido, idAuditoria, mensaje)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function enviarMail(Para As String, Asunto As String, Mensaje As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Para, Asunto, Mensaje)
    End Function

    Public Shared Function envioAprobacion(idpedido As Integer, codigo_usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpedido, codigo_usuario)
    End Function

    Public Shared Function envioAprobacion2(IDORDER As Integer, IDECOMMERCE As Integer, codigo_usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDORDER, IDECOMMERCE, codigo_usuario)
    End Function

    Public Shared Function ListarReporteBlanco() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listarTodosTipo() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listarTodosVendedoresMayorista() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function nueva_agencia(BE As Pedido_Agencia_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nueva_agencia2(BE As Pedido_Agencia_BE, TB As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TB)
    End Function

    Public Shared Function nuevo(BE As Pedidos_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function PedidosECEnviadosDinet() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function pedidosPorAprobarPorUsuario(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function Pedidos_Agencia() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerDetallePorId(idpedido As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpedido)
    End Function

    Public Shared Function TraerFlete(idagencia As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idagencia)
    End Function

    Public Shared Function TraerLocales(idpersona As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function traerMovimientosPorID(Idpedido As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Idpedido)
    End Function

    Public Shared Function traerPedidoPorId(idpedido As Object) As Pedidos_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpedido)
    End Function

    Public Shared Function traerPedidos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function traerPedidosDetalle(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function traerPedidosEC(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function traerPedidosEcommerce(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerPedidos_Online(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function tranferenciaPedidos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function tranferenciaPedidosComercial(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function tranferenciaPedidosId(idpedido As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpedido)
    End Function

    Public Shared Function tranferenciaPedidosIdComercial(idpedido As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpedido)
    End Function

    Public Shared Function ValidacionPedidos(IDPEDIDO As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDPEDIDO)
    End Function

    Public Shared Function VerReporteMayorista(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function VerReporteMayoristaPed(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
End Class
