' Shared read-only queries forwarded unchanged to NotasCredito_DAO. Partes de entrada are listed
' by idAlmacen and date range, facturas and notas de credito by the same idKardex value, and the
' almacen list takes no parameters.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class NotasCredito_BL
    Public Shared Function Listar_Partes_Entrada(ByVal idAlmacen As Integer, ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return NotasCredito_DAO.Listar_Partes_Entrada(idAlmacen, desde, hasta)
    End Function

    Public Shared Function Listar_Facturas(ByVal idKardex As Integer) As DataTable
        Return NotasCredito_DAO.Listar_Facturas(idKardex)
    End Function

    Public Shared Function Listar_Notas_Credito(ByVal idKardex As Integer) As DataTable
        Return NotasCredito_DAO.Listar_Notas_Credito(idKardex)
    End Function

    Public Shared Function Listar_Almacen() As DataTable
        Return NotasCredito_DAO.Listar_Almacen()
    End Function

End Class
