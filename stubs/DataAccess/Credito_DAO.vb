' Stand-in for the data tier: Credito_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Credito_DAO

    Public Shared Function Actualiza(BE As Credito_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Doc As List(Of Documento_Transaccion_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, BE_Prov_Mov, Be_Vou, BE_Doc, BE_Doc_Mov)
    End Function

    Public Shared Function Anula(IdCredito As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCredito, IdAuditoria, IdVoucher, IdAuditoria_Vou)
    End Function

    Public Shared Function Cambio_Cuenta_Partida_Concepto(IdCredito As Integer, IdAuditoria As Integer, Secuencia As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Centro_Costo As String, IdAnexo As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String, Area_Trabajo As Integer, Area_Trabajo_Gasto_Aprobacion As Integer, Codigo_Usuario_Gasto_Aprobacion As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCredito, IdAuditoria, Secuencia, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Codigo_Estado, Area_Trabajo, Area_Trabajo_Gasto_Aprobacion, Codigo_Usuario_Gasto_Aprobacion)
    End Function

    Public Shared Function Cambio_Periodo(Fecha As Date, IdCredito As Integer, IdAuditoria As Integer, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Glosa As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha, IdCredito, IdAuditoria, IdVoucher, IdAuditoria_Vou, Be_Vou, Glosa, Codigo_Estado)
    End Function

    Public Shared Function Contabiliza(IdCredito As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdCredito, IdAuditoria, Be_Vou, Codigo_Estado)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Todos_Cabecera_CRED(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Cuotas(IdCredito As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCredito)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdCredito As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCredito)
    End Function

    Public Shared Function Nuevo(BE As Credito_BE, BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), Be_Vou As Voucher_BE, BE_Doc As List(Of Documento_Transaccion_BE), BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_Prov_Mov, Be_Vou, BE_Doc, BE_Doc_Mov)
    End Function

    Public Shared Function Obtener_Cabecera(IdCredito As Integer) As Credito_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCredito)
    End Function

    Public Shared Function Obtener_Numero_Documento(IdCredito As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCredito)
    End Function
End Class
