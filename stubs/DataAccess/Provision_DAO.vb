' Stand-in for the data tier: Provision_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Provision_DAO

    Public Shared Function Actualiza(BE As Provision_BE, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Be_Vou)
    End Function

    Public Shared Function Anula(IdProvision As Integer, IdAuditoria As Integer, Documento As String, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdProvision, IdAuditoria, Documento, IdVoucher, IdAuditoria_Vou, Be_Vou)
    End Function

    Public Shared Function Cambio_Cuenta_Partida_Concepto(IdProvision As Integer, IdAuditoria As Integer, Secuencia As Integer, Cuenta As String, Partida As String, Codigo_Concepto As Integer, Centro_Costo As String, IdAnexo As Integer, Be_Vou As Voucher_BE, Documento As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdProvision, IdAuditoria, Secuencia, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Documento, Codigo_Estado)
    End Function

    Public Shared Function Cambio_Periodo(IdProvision As Integer, IdAuditoria As Integer, Documento As String, IdVoucher As Integer, IdAuditoria_Vou As Integer, Be_Vou As Voucher_BE, Anio_Contable As Integer, Mes_Contable As Integer, Glosa As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdProvision, IdAuditoria, Documento, IdVoucher, IdAuditoria_Vou, Be_Vou, Anio_Contable, Mes_Contable, Glosa, Codigo_Estado)
    End Function

    Public Shared Function Contabiliza(IdProvision As Integer, IdAuditoria As Integer, Be_Vou As Voucher_BE, Documento As String, Codigo_Estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdProvision, IdAuditoria, Be_Vou, Documento, Codigo_Estado)
    End Function

    Public Shared Function Contar_Registro_Movimientos(IdFinanciamiento As Integer, Codigo_Banco As String, Cuenta_Banco As String, Secuencia As Integer, Cheque As Integer, Chequera As Boolean) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdFinanciamiento, Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, Chequera)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Anio As Integer, Mes As Integer, Filtro As String, Saldo_FG As Boolean, Saldo_T As Boolean, Saldo_D As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Filtro, Saldo_FG, Saldo_T, Saldo_D)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Anio As Integer, Mes As Integer, Filtro As String, Saldo_FG As Boolean, Saldo_T As Boolean, Saldo_D As Boolean, Ok As Boolean, Lote As Boolean, Fecha As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Filtro, Saldo_FG, Saldo_T, Saldo_D, Ok, Lote, Fecha)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdProvision As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Listar_Todos_Movimientos(IdProvision As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Listar_Todos_Sri_Iva(IdProvision As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Listar_Todos_Sri_Retencion(IdProvision As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Nuevo(BE As Provision_BE, IdAuditoria_Recepcion As Integer, Be_Vou As Voucher_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, IdAuditoria_Recepcion, Be_Vou)
    End Function

    Public Shared Function Obener_Codigo_Top(IdProvision As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Obener_Id_Provision(Tipo_Persona As Integer, IdPersona As Integer, Codigo_Documento As String, Documento As String, Filtro As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Persona, IdPersona, Codigo_Documento, Documento, Filtro)
    End Function

    Public Shared Function Obener_Id_Provision_Retencion(Establecimiento As Integer, Punto_Emision As Integer, Numero As Integer, Autorizacion As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Establecimiento, Punto_Emision, Numero, Autorizacion)
    End Function

    Public Shared Function Obener_Tipo_Top(IdProvision As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Obtener_Cabecera(IdProvision As Integer) As Provision_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Obtener_Sri(IdProvision As Integer) As Provision_BE.SriBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Obtener_Sri_Referencia(IdProvision As Integer, Codigo_Documento As String) As Provision_BE.SriReferenciaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision, Codigo_Documento)
    End Function

    Public Shared Function Obtener_Sri_Retencion(IdProvision As Integer) As Provision_BE.SriRetencionBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProvision)
    End Function

    Public Shared Function Programa(Fecha As Date, Filas As DataRow()) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha, Filas)
    End Function

    Public Shared Function Quita_Programa(Filas As DataRow()) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Filas)
    End Function

    Public Shared Function Quita_Registra(IdProvision As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdProvision, IdAuditoria)
    End Function

    Public Shared Function Registra(Comprobante_Detraccion As String, IdProvision As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Comprobante_Detraccion, IdProvision, IdAuditoria)
    End Function
End Class
