' Forwards each Provision operation to the same-named shared method of Provision_DAO, with the
' arguments in their declared order, and returns the DAO's result unchanged. The class adds no
' state, validation or error handling. Six of the write calls (Nuevo, Actualiza, Cambio_Periodo,
' Anula, Contabiliza and Cambio_Cuenta_Partida_Concepto) carry a Voucher_BE alongside the
' provision data, so one call hands both to the DAO. Reads return DataTables, a Provision_BE or
' one of its nested Sri types, or scalar Int32 and String results.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Provision_BL

#Region "Select"

    ''' <summary>
    ''' This is the nine-argument overload, and VB picks it over the six-argument one by argument
    ''' count. It adds Ok, Lote and Fecha to the DAO call.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Int32, ByVal Mes As Int32, ByVal Filtro As String, ByVal Saldo_FG As Boolean, ByVal Saldo_T As Boolean, ByVal Saldo_D As Boolean, ByVal Ok As Boolean, ByVal Lote As Boolean, ByVal Fecha As Date) As DataTable
        Return Provision_DAO.Listar_Todos_Cabecera(Anio, Mes, Filtro, Saldo_FG, Saldo_T, Saldo_D, Ok, Lote, Fecha)
    End Function

    ''' <summary>
    ''' This six-argument overload forwards only Anio, Mes, Filtro and the three Saldo flags. A
    ''' caller that uses it sends no Ok, Lote or Fecha to the DAO.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Int32, ByVal Mes As Int32, ByVal Filtro As String, ByVal Saldo_FG As Boolean, ByVal Saldo_T As Boolean, ByVal Saldo_D As Boolean) As DataTable
        Return Provision_DAO.Listar_Todos_Cabecera(Anio, Mes, Filtro, Saldo_FG, Saldo_T, Saldo_D)
    End Function

    Public Shared Function Listar_Todos_Sri_Iva(ByVal IdProvision As Int32) As DataTable
        Return Provision_DAO.Listar_Todos_Sri_Iva(IdProvision)
    End Function

    Public Shared Function Listar_Todos_Sri_Retencion(ByVal IdProvision As Int32) As DataTable
        Return Provision_DAO.Listar_Todos_Sri_Retencion(IdProvision)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdProvision As Int32) As DataTable
        Return Provision_DAO.Listar_Todos_Detalles(IdProvision)
    End Function

    Public Shared Function Listar_Todos_Movimientos(ByVal IdProvision As Int32) As DataTable
        Return Provision_DAO.Listar_Todos_Movimientos(IdProvision)
    End Function

    ''' <summary>
    ''' Forwards six arguments of mixed types to the DAO in order. Chequera is a Boolean, while
    ''' Secuencia and Cheque are Int32, so those two can be swapped without a compile error.
    ''' </summary>
    Public Shared Function Contar_Registro_Movimientos(ByVal IdFinanciamiento As Int32, ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Secuencia As Int32, ByVal Cheque As Int32, ByVal Chequera As Boolean) As Int32
        Return Provision_DAO.Contar_Registro_Movimientos(IdFinanciamiento, Codigo_Banco, Cuenta_Banco, Secuencia, Cheque, Chequera)
    End Function

#End Region

#Region "Insert"

    Public Shared Function Nuevo(ByVal BE As Provision_BE, ByVal IdAuditoria_Recepcion As Int32, ByVal Be_Vou As Voucher_BE) As Int32
        Return Provision_DAO.Nuevo(BE, IdAuditoria_Recepcion, Be_Vou)
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdProvision As Int32) As Provision_BE
        Return Provision_DAO.Obtener_Cabecera(IdProvision)
    End Function

    Public Shared Function Obtener_Sri(ByVal IdProvision As Int32) As Provision_BE.SriBE
        Return Provision_DAO.Obtener_Sri(IdProvision)
    End Function

    ''' <summary>
    ''' Codigo_Documento narrows the lookup alongside IdProvision. Obtener_Sri and
    ''' Obtener_Sri_Retencion pass only the id.
    ''' </summary>
    Public Shared Function Obtener_Sri_Referencia(ByVal IdProvision As Int32, ByVal Codigo_Documento As String) As Provision_BE.SriReferenciaBE
        Return Provision_DAO.Obtener_Sri_Referencia(IdProvision, Codigo_Documento)
    End Function

    Public Shared Function Obtener_Sri_Retencion(ByVal IdProvision As Int32) As Provision_BE.SriRetencionBE
        Return Provision_DAO.Obtener_Sri_Retencion(IdProvision)
    End Function

    ''' <summary>
    ''' Filtro is forwarded with Tipo_Persona, IdPersona, Codigo_Documento and Documento. The
    ''' returned Int32 comes straight from the DAO.
    ''' </summary>
    Public Shared Function Obener_Id_Provision(ByVal Tipo_Persona As Int32, ByVal IdPersona As Int32, ByVal Codigo_Documento As String, ByVal Documento As String, ByVal Filtro As String) As Int32
        Return Provision_DAO.Obener_Id_Provision(Tipo_Persona, IdPersona, Codigo_Documento, Documento, Filtro)
    End Function

    ''' <summary>
    ''' Establecimiento, Punto_Emision and Numero are all Int32, so a call that swaps them still
    ''' compiles. Only Autorizacion is typed differently.
    ''' </summary>
    Public Shared Function Obener_Id_Provision_Retencion(ByVal Establecimiento As Int32, ByVal Punto_Emision As Int32, ByVal Numero As Int32, ByVal Autorizacion As String) As Int32
        Return Provision_DAO.Obener_Id_Provision_Retencion(Establecimiento, Punto_Emision, Numero, Autorizacion)
    End Function

    Public Shared Function Obener_Codigo_Top(ByVal IdProvision As Int32) As String
        Return Provision_DAO.Obener_Codigo_Top(IdProvision)
    End Function

    Public Shared Function Obener_Tipo_Top(ByVal IdProvision As Int32) As String
        Return Provision_DAO.Obener_Tipo_Top(IdProvision)
    End Function
#End Region

#Region "Update"

    Public Shared Function Actualiza(ByVal BE As Provision_BE, ByVal Be_Vou As Voucher_BE) As Boolean
        Return Provision_DAO.Actualiza(BE, Be_Vou)
    End Function

    ''' <summary>
    ''' Ten arguments reach the DAO by position, including two similar pairs, IdAuditoria and
    ''' IdAuditoria_Vou and Anio_Contable and Mes_Contable. The order used by the caller decides
    ''' which value lands where.
    ''' </summary>
    Public Shared Function Cambio_Periodo(ByVal IdProvision As Int32, ByVal IdAuditoria As Int32, ByVal Documento As String, ByVal IdVoucher As Int32, ByVal IdAuditoria_Vou As Int32, ByVal Be_Vou As Voucher_BE, ByVal Anio_Contable As Int32, ByVal Mes_Contable As Int32, ByVal Glosa As String, ByVal Codigo_Estado As String) As Boolean
        Return Provision_DAO.Cambio_Periodo(IdProvision, IdAuditoria, Documento, IdVoucher, IdAuditoria_Vou, Be_Vou, Anio_Contable, Mes_Contable, Glosa, Codigo_Estado)
    End Function


    ''' <summary>
    ''' Filas holds references to the caller's own DataRow objects, which still belong to their
    ''' original DataTable, so the DAO works on those same rows.
    ''' </summary>
    Public Shared Function Programa(ByVal Fecha As DateTime, ByVal Filas() As DataRow) As Boolean
        Return Provision_DAO.Programa(Fecha, Filas)
    End Function

    ''' <summary>
    ''' Takes the same kind of Filas array as Programa, but with no Fecha.
    ''' </summary>
    Public Shared Function Quita_Programa(ByVal Filas() As DataRow) As Boolean
        Return Provision_DAO.Quita_Programa(Filas)
    End Function

    Public Shared Function Anula(ByVal IdProvision As Int32, ByVal IdAuditoria As Int32, ByVal Documento As String, ByVal IdVoucher As Int32, ByVal IdAuditoria_Vou As Int32, ByVal Be_Vou As Voucher_BE) As Boolean
        Return Provision_DAO.Anula(IdProvision, IdAuditoria, Documento, IdVoucher, IdAuditoria_Vou, Be_Vou)
    End Function

    Public Shared Function Contabiliza(ByVal IdProvision As Int32, ByVal IdAuditoria As Int32, ByVal Be_Vou As Voucher_BE, ByVal Documento As String, ByVal Codigo_Estado As String) As Boolean
        Return Provision_DAO.Contabiliza(IdProvision, IdAuditoria, Be_Vou, Documento, Codigo_Estado)
    End Function

    ''' <summary>
    ''' Forwards eleven arguments in order. Cuenta, Partida and Centro_Costo are all String, so
    ''' their positions must match the DAO's.
    ''' </summary>
    Public Shared Function Cambio_Cuenta_Partida_Concepto(ByVal IdProvision As Int32, ByVal IdAuditoria As Int32, ByVal Secuencia As Int32, ByVal Cuenta As String, ByVal Partida As String, ByVal Codigo_Concepto As Int32, ByVal Centro_Costo As String, ByVal IdAnexo As Int32, ByVal Be_Vou As Voucher_BE, ByVal Documento As String, ByVal Codigo_Estado As String) As Boolean
        Return Provision_DAO.Cambio_Cuenta_Partida_Concepto(IdProvision, IdAuditoria, Secuencia, Cuenta, Partida, Codigo_Concepto, Centro_Costo, IdAnexo, Be_Vou, Documento, Codigo_Estado)
    End Function

    ''' <summary>
    ''' Comprobante_Detraccion comes first here, before IdProvision and IdAuditoria. Quita_Registra
    ''' takes only the two ids.
    ''' </summary>
    Public Shared Function Registra(ByVal Comprobante_Detraccion As String, ByVal IdProvision As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Provision_DAO.Registra(Comprobante_Detraccion, IdProvision, IdAuditoria)
    End Function

    Public Shared Function Quita_Registra(ByVal IdProvision As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Provision_DAO.Quita_Registra(IdProvision, IdAuditoria)
    End Function


#End Region

End Class
