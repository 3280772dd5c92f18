' Stand-in for the data tier: Transferencia_Banco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Transferencia_Banco_DAO

    Public Shared Function Actualiza(BE As Transferencia_Banco_BE, BE_Mov_Cta_Bco_I As Movimiento_Cuenta_Banco_BE, BE_Mov_Cta_Bco_E As Movimiento_Cuenta_Banco_BE, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, Be_Vou)
    End Function

    Public Shared Function Cambio_Periodo(Codigo_Transferencia As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Fecha As Date, Glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Transferencia, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa)
    End Function

    Public Shared Function Contabiliza(Codigo_Transferencia As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Transferencia, IdAuditoria, Be_Vou)
    End Function

    Public Shared Function Elimina(Codigo_Transferencia As Integer, IdVoucher As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Transferencia, IdVoucher)
    End Function

    Public Shared Function Listar_Todos(Anio As Integer, Mes As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes)
    End Function

    Public Shared Function Nuevo(BE As Transferencia_Banco_BE, BE_Mov_Cta_Bco_I As Movimiento_Cuenta_Banco_BE, BE_Mov_Cta_Bco_E As Movimiento_Cuenta_Banco_BE, Be_Vou As Voucher_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Mov_Cta_Bco_I, BE_Mov_Cta_Bco_E, Be_Vou)
    End Function

    Public Shared Function Obtener(Codigo_Transferencia As Integer) As Transferencia_Banco_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Transferencia)
    End Function
End Class
