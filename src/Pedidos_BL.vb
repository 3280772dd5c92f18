' Delegates order work, including creation, updates, approval and rejection, cancellation, state
' changes, agency records, transfers and reports, to one Pedidos_DAO object. Each method with a
' body forwards its arguments unchanged to a DAO method and returns that result, so no validation,
' defaulting or conversion happens at this level. The private DAO field is the only state, and all
' calls on an instance share it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Pedidos_BL
    ''' <summary>
    ''' Built by the field initializer when a Pedidos_BL is created; every call on that instance
    ''' reuses it, while separate Pedidos_BL objects each get their own DAO.
    ''' </summary>
    Private DAO As New Pedidos_DAO

    Public Function nuevo(ByVal BE As Pedidos_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    ''' <summary>
    ''' No check is made on the range or filter here; a desde later than hasta, or any filter text,
    ''' reaches the DAO exactly as given.
    ''' </summary>
    Public Function traerPedidos(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.traerPedidos(desde, hasta, filtro)
    End Function

    Public Function traerPedidosEC(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.traerPedidosEC(desde, hasta, filtro)
    End Function

    Public Function traerPedidosDetalle(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.traerPedidosDetalle(desde, hasta, filtro)
    End Function

    Public Function elimiar(ByVal id As Integer)
        Return DAO.eliminar(id)
    End Function

    Public Function traerPedidoPorId(ByVal idpedido) As Pedidos_BE
        Return DAO.traerPedidoPorId(idpedido)
    End Function
    Public Function traerDetallePorId(ByVal idpedido As Integer) As DataTable
        Return DAO.traerDetallePorId(idpedido)
    End Function
    Public Function actualizar(ByVal BE As Pedidos_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function pedidosPorAprobarPorUsuario(ByVal codigo_usuario As String) As DataTable
        Return DAO.pedidosPorAprobarPorUsuario(codigo_usuario)
    End Function
    ''' <summary>
    ''' Mail sending goes through the order DAO rather than a separate mail component, and the DAO's
    ''' Boolean is the only success signal returned to the caller.
    ''' </summary>
    Public Function enviarMail(ByVal Para As String, ByVal Asunto As String, ByVal Mensaje As String) As Boolean
        Return DAO.enviarMail(Para, Asunto, Mensaje)
    End Function
    ''' <summary>
    ''' Both arguments are Integer and are forwarded in this order, so if a call site swaps idpedido
    ''' and idAuditoria, their types do not catch it and the DAO receives them swapped.
    ''' </summary>
    Public Function aprobarPedido(ByVal idpedido As Integer, ByVal idAuditoria As Integer) As Boolean
        Return DAO.aprobarPedido(idpedido, idAuditoria)
    End Function

    Public Function desaprobarPedido(ByVal idpedido As Integer, ByVal idAuditoria As Integer, ByVal mensaje As String) As Boolean
        Return DAO.desaprobarPedido(idpedido, idAuditoria, mensaje)
    End Function

    ''' <summary>
    ''' Adds IDORDER and IDECOMMERCE ahead of the usual idpedido, idAuditoria and mensaje; four of
    ''' the five parameters are Integer, so callers must match positions exactly, and Anula2 uses
    ''' the same leading pair.
    ''' </summary>
    Public Function desaprobarPedido2(IDORDER As Integer, IDECOMMERCE As Integer, ByVal idpedido As Integer, ByVal idAuditoria As Integer, ByVal mensaje As String) As Boolean
        Return DAO.desaprobarPedido2(IDORDER, IDECOMMERCE, idpedido, idAuditoria, mensaje)
    End Function

    Public Function Anula(ByVal idpedido As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return DAO.Anula(idpedido, IdAuditoria)
    End Function

    Public Function Anula2(IDORDER As Integer, IDECOMMERCE As Integer, ByVal idpedido As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return DAO.Anula2(IDORDER, IDECOMMERCE, idpedido, IdAuditoria)
    End Function

    Public Function envioAprobacion(ByVal idpedido As Integer, ByVal codigo_usuario As String) As Boolean
        Return DAO.envioAprobacion(idpedido, codigo_usuario)
    End Function

    ''' <summary>
    ''' Unlike envioAprobacion it takes no idpedido; the order is identified only by the IDORDER and
    ''' IDECOMMERCE pair together with the user code.
    ''' </summary>
    Public Function envioAprobacion2(ByVal IDORDER As Integer, IDECOMMERCE As Integer, ByVal codigo_usuario As String) As Boolean
        Return DAO.envioAprobacion2(IDORDER, IDECOMMERCE, codigo_usuario)
    End Function

    Public Function eliminar(ByVal idpedido) As Boolean

    End Function

    ''' <summary>
    ''' The caller supplies and owns the IDbTransaction; this method neither opens, commits nor
    ''' rolls it back, so finishing the transaction after this call is the caller's job.
    ''' </summary>
    Public Function atiendePedido(ByVal idpedido As Integer, ByVal idauditoria As Integer, ByVal transaction As IDbTransaction) As Boolean
        Return DAO.atiendePedido(idpedido, idauditoria, transaction)
    End Function

    Public Function traerMovimientosPorID(ByVal Idpedido As Integer) As DataTable
        Return DAO.traerMovimientosPorID(Idpedido)
    End Function
    ''' <summary>
    ''' Person, zone and order-type filters are separate Integer arguments forwarded in this order;
    ''' analisisPedido2 below keeps only the person filter.
    ''' </summary>
    Public Function analisisPedido(ByVal desde As Date, ByVal hasta As Date, ByVal idpersona As Integer, ByVal idzona As Integer, ByVal IDPEDIDO_TIPO As Integer) As DataTable
        Return DAO.analisisPedido(desde, hasta, idpersona, idzona, IDPEDIDO_TIPO)
    End Function
    Public Function analisisPedido2(ByVal desde As Date, ByVal hasta As Date, ByVal idpersona As Integer) As DataTable
        Return DAO.analisisPedido2(desde, hasta, idpersona)
    End Function
    ''' <summary>
    ''' codigo_estado, glosa and campos_adicionales are forwarded as plain strings; any structure
    ''' inside campos_adicionales is read by the DAO, not here.
    ''' </summary>
    Public Function cambiaEstado(ByVal idpedido As Integer, ByVal idauditoria As Integer, ByVal codigo_estado As String, ByVal glosa As String, ByVal campos_adicionales As String) As Boolean
        Return DAO.cambiaEstado(idpedido, idauditoria, codigo_estado, glosa, campos_adicionales)
    End Function
    Public Function listarTodosTipo() As DataTable
        Return DAO.listarTodosTipo()
    End Function
    Public Function PedidosECEnviadosDinet() As DataTable
        Return DAO.PedidosECEnviadosDinet
    End Function
    Public Function listarTodosVendedoresMayorista() As DataTable
        Return DAO.listarTodosVendedoresMayorista()
    End Function
    Public Function VerReporteMayorista(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return DAO.VerReporteMayorista(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Function VerReporteMayoristaPed(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return DAO.VerReporteMayoristaPed(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Function ListarReporteBlanco() As DataSet
        Return DAO.ListarReporteBlanco()
    End Function
    Public Function Pedidos_Agencia() As DataTable
        Return DAO.Pedidos_Agencia
    End Function

    Public Function nueva_agencia(ByVal BE As Pedido_Agencia_BE) As Boolean
        Return DAO.nueva_agencia(BE)
    End Function
    ''' <summary>
    ''' Unlike nueva_agencia, this variant also forwards the DataTable TB in the same DAO call as
    ''' the header BE; actualiza_agencia2 pairs them the same way.
    ''' </summary>
    Public Function nueva_agencia2(ByVal BE As Pedido_Agencia_BE, ByVal TB As DataTable) As Boolean
        Return DAO.nueva_agencia2(BE, TB)
    End Function

    Public Function actualiza_agencia(ByVal BE As Pedido_Agencia_BE) As Boolean
        Return DAO.actualiza_agencia(BE)
    End Function
    Public Function actualiza_agencia2(ByVal BE As Pedido_Agencia_BE, ByVal TB As DataTable) As Boolean
        Return DAO.actualiza_agencia2(BE, TB)
    End Function

    ''' <summary>
    ''' The agency id is a String here, and TraerLocales and ValidacionPedidos below also take their
    ''' ids as text, unlike the Integer ids used elsewhere in this class.
    ''' </summary>
    Public Function TraerFlete(idagencia As String) As DataTable
        Return DAO.TraerFlete(idagencia)
    End Function
    Public Function TraerLocales(idpersona As String) As DataTable
        Return DAO.TraerLocales(idpersona)
    End Function
    Public Function ValidacionPedidos(IDPEDIDO As String) As DataTable
        Return DAO.ValidacionPedidos(IDPEDIDO)
    End Function
    Public Function tranferenciaPedidos(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.tranferenciaPedidos(desde, hasta, filtro)
    End Function
    Public Function tranferenciaPedidosId(ByVal idpedido As Integer) As DataTable
        Return DAO.tranferenciaPedidosId(idpedido)
    End Function

    Public Function traerPedidosEcommerce(ByVal filtro As String) As DataTable
        Return DAO.traerPedidosEcommerce(filtro)
    End Function 

    Public Function tranferenciaPedidosComercial(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.tranferenciaPedidosComercial(desde, hasta, filtro)
    End Function
    Public Function tranferenciaPedidosIdComercial(ByVal idpedido As Integer) As DataTable
        Return DAO.tranferenciaPedidosIdComercial(idpedido)
    End Function
    ''' <summary>
    ''' The public name differs only in letter case from the DAO's traerPedidos_Online; Visual Basic
    ''' matches names case-insensitively, so the call resolves to that DAO method.
    ''' </summary>
    Public Function TRAERPEDIDOS_Online(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.traerPedidos_Online(desde, hasta, filtro)
    End Function
End Class
