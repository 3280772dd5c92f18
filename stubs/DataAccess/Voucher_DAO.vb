' Stand-in for the data tier: Voucher_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Voucher_DAO

    Public Shared Function Actualiza(BE As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(IdVoucher As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdVoucher, IdAuditoria)
    End Function

    Public Shared Function buscarSaldoAnticipo(anio As Integer, cuenta As String, analitico As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio, cuenta, analitico)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Anio As Integer, Mes As Integer, Codigo_Libro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Libro)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdVoucher As Integer, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdVoucher, Filtro)
    End Function

    Public Shared Function Migra(IdVoucher As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdVoucher, IdAuditoria)
    End Function

    Public Shared Function Nuevo(BE As Voucher_BE, Valor As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Valor)
    End Function

    Public Shared Function Nuevo_Credito(BE As Voucher_BE, Valor As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Valor)
    End Function

    Public Shared Function Obtener_Cabecera(IdVoucher As Integer) As Voucher_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdVoucher)
    End Function

    Public Shared Function Obtener_IdAuditoria(IdVoucher As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdVoucher)
    End Function

    Public Shared Function Obtener_Voucher(IdVoucher As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdVoucher)
    End Function
End Class
