' Stand-in for the data tier: NotasCredito_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class NotasCredito_DAO

    Public Shared Function Listar_Almacen() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Facturas(idKardex As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idKardex)
    End Function

    Public Shared Function Listar_Notas_Credito(idKardex As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idKardex)
    End Function

    Public Shared Function Listar_Partes_Entrada(idAlmacen As Integer, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idAlmacen, desde, hasta)
    End Function
End Class
