' Stand-in for the data tier: Detalle_Caja_Banco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Detalle_Caja_Banco_DAO

    Public Shared Function Actualiza(BE As Detalle_Caja_Banco_BE, BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Prov As List(Of Provision_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function

    Public Shared Function Anula(Codigo_Banco As String, Cuenta_Banco As String, Cheque As Integer, IdAuditoria As Integer, Movimiento_Cuenta As Integer, IdAuditoria_CtaBco As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Cheque, IdAuditoria, Movimiento_Cuenta, IdAuditoria_CtaBco, IdVoucher, IdAuditoria_Vou)
    End Function

    Public Shared Function Cambio_Periodo(Codigo_Banco As String, Cuenta_Banco As String, Cheque As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Fecha As Date, Glosa As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Cheque, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa, Codigo_Estado)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Banco As String, Cuenta_Banco As String, Cheque As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Cheque)
    End Function

    Public Shared Function Nuevo(BE As Detalle_Caja_Banco_BE, BE_CtaBcoMov As Movimiento_Cuenta_Banco_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Prov As List(Of Provision_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_CtaBcoMov, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Cheque As Integer) As Detalle_Caja_Banco_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Cheque)
    End Function
End Class
