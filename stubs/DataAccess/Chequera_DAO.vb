' Stand-in for the data tier: Chequera_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Chequera_DAO

    Public Shared Function Actualiza_Detalles(BE As Chequera_BE.DetalleBE, BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Prov As List(Of Provision_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE), BE_CtaBcoMov_I As List(Of Movimiento_Cuenta_Banco_BE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov, BE_CtaBcoMov_I)
    End Function

    Public Shared Function Anula_Detalles(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer, IdAuditoria As Integer, Movimiento As Integer, IdAuditoria_CtaBco As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, Movimiento, IdAuditoria_CtaBco, IdVoucher, IdAuditoria_Vou)
    End Function

    Public Shared Function Cambio_Cuenta_Partida_Concepto(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer, IdAuditoria As Integer, Item As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Centro_Costo As String, IdAnexo As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, Item, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Codigo_Estado)
    End Function

    Public Shared Function Cambio_Periodo(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Fecha As Date, Glosa As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa, Codigo_Estado)
    End Function

    Public Shared Function Cobro(Fecha As Date, Filas As DataRow()) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha, Filas)
    End Function

    Public Shared Function Contabiliza(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, Be_Vou, Codigo_Estado)
    End Function

    Public Shared Function Contar_Registro(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function

    Public Shared Function Contar_Registro_A_Rendir(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function

    Public Shared Function Elimina(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia)
    End Function

    Public Shared Function Entrega(Fecha As Date, Filas As DataRow()) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha, Filas)
    End Function

    Public Shared Function Firma(Fecha As Date, Filas As DataRow()) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha, Filas)
    End Function

    Public Shared Function Generar_Pago_Detraccion(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles_Items(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function

    Public Shared Function Lista_CB_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Detalles(Codigo_Banco As String, Cuenta_Banco As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco)
    End Function

    Public Shared Function Nuevo(BE As Chequera_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Detalles(BE As Chequera_BE.DetalleBE, BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Prov As List(Of Provision_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE), BE_CtaBcoMov_I As List(Of Movimiento_Cuenta_Banco_BE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov, BE_CtaBcoMov_I)
    End Function

    Public Shared Function Obener_Importe(Filtro As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Obener_Partida(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function

    Public Shared Function Obtener_Detalles(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer) As Chequera_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque)
    End Function

    Public Shared Function Predetermina(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, IdAuditoria)
    End Function

    Public Shared Function Quita_Cobro(Filas As DataRow()) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Filas)
    End Function

    Public Shared Function Quita_Entrega(Filas As DataRow()) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Filas)
    End Function

    Public Shared Function Quita_Firma(Filas As DataRow()) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Filas)
    End Function

    Public Shared Function ReActiva_Detalles(Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer, IdAuditoria As Integer, IdVoucher As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, IdAuditoria, IdVoucher)
    End Function
End Class
