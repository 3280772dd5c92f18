' Stand-in for the data tier: Movimiento_Cuenta_Banco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Movimiento_Cuenta_Banco_DAO

    Public Shared Function Actualiza(BE As Movimiento_Cuenta_Banco_BE, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Be_Vou)
    End Function

    Public Shared Function Cambio_Cuenta_Partida_Concepto(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer, IdAuditoria As Integer, Secuencia As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Centro_Costo As String, IdAnexo As Integer, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento, IdAuditoria, Secuencia, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou)
    End Function

    Public Shared Function Cambio_Periodo(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Fecha As Date, Glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Fecha, Glosa)
    End Function

    Public Shared Function Contabiliza(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento, IdAuditoria, Be_Vou)
    End Function

    Public Shared Function Contar_Registro(Codigo_Banco As String, Cuenta_Banco As String, Filtro As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Filtro)
    End Function

    Public Shared Function Elimina(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer, IdVoucher As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento, IdVoucher)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Anio As Integer, Mes As Integer, Codigo_Banco As String, Cuenta_Banco As String, Ingreso_Egreso As String, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Anio, Mes, Codigo_Banco, Cuenta_Banco, Ingreso_Egreso, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento)
    End Function

    Public Shared Function Nuevo(BE As Movimiento_Cuenta_Banco_BE, Be_Vou As Voucher_BE, BEVentas As DocumentoVenta_BE, Valor As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Be_Vou, BEVentas, Valor)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer) As Movimiento_Cuenta_Banco_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento)
    End Function

    Public Shared Function Obtener_IdAuditoria(Codigo_Banco As String, Cuenta_Banco As String, Movimiento As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Movimiento)
    End Function

    Public Shared Function resumenIngresoPorCaja(Codigo_Banco As String, Cuenta_Banco As String, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, desde, hasta)
    End Function
End Class
