' Stand-in for the data tier: DepositosGarantia_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DepositosGarantia_DAO

    Public Shared Function actualiza(be As DepositosGarantia_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function eliminar(iddeposito As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), iddeposito)
    End Function

    Public Shared Function nuevo(be As DepositosGarantia_BE, BECaja As Movimiento_Cuenta_Banco_BE, BEVou As Voucher_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be, BECaja, BEVou)
    End Function

    Public Shared Function traerDeposito(iddeposito As Integer) As DepositosGarantia_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddeposito)
    End Function

    Public Shared Function traerDetalleDepositoPorID(iddeposito As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddeposito)
    End Function

    Public Shared Function traerListaDepositos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
