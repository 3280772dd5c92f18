' Shared pass-throughs to DepositosGarantia_DAO for guarantee deposits: listing by date range,
' reading the header or its detail rows by id, creating, updating and deleting.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class DepositosGarantia_BL
    Public Shared Function traerDeposito(iddeposito As Integer) As DepositosGarantia_BE
        Dim BE As DepositosGarantia_BE = DepositosGarantia_DAO.traerDeposito(iddeposito)
        Return BE
    End Function

    Public Shared Function eliminar(iddeposito As Integer) As Boolean
        Return DepositosGarantia_DAO.eliminar(iddeposito)
    End Function

    Public Shared Function traerListaDepositos(desde As Date, hasta As Date) As DataTable
        Dim resultado = DepositosGarantia_DAO.traerListaDepositos(desde, hasta)
        Return resultado
    End Function

    ''' <summary>
    ''' Creation takes the deposit together with a bank-account movement and a voucher in one DAO
    ''' call, and returns an Integer from it.
    ''' </summary>
    Public Shared Function nuevo(be As DepositosGarantia_BE, BECaja As Movimiento_Cuenta_Banco_BE, BEVou As Voucher_BE) As Integer
        Dim resultado As Integer = DepositosGarantia_DAO.nuevo(be, BECaja, BEVou)
        Return resultado
    End Function

    ''' <summary>
    ''' Update takes only the deposit entity; no movement or voucher is passed at this layer.
    ''' </summary>
    Public Shared Function actualiza(be As DepositosGarantia_BE) As Boolean
        Dim resultado As Boolean = DepositosGarantia_DAO.actualiza(be)
        Return resultado
    End Function

    Public Shared Function traerDetalleDepositoPorID(iddeposito As Integer) As DataTable
        Dim resultado As DataTable = DepositosGarantia_DAO.traerDetalleDepositoPorID(iddeposito)
        Return resultado
    End Function
End Class
