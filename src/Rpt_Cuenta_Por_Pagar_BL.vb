' Business-layer facade for payables reports; every method forwards its arguments to the
' same-named Rpt_Cuenta_Por_Pagar_DAO method and returns a DataSet. Some reports take no
' parameters. Others filter by a date range, project id, person id and currency, or by a single
' filter string.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Rpt_Cuenta_Por_Pagar_BL

    Public Shared Function Listar_Programacion_Pagos() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Programacion_Pagos()
    End Function

    Public Shared Function Listar_Cheque_Recibo() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Cheque_Recibo()
    End Function

    Public Shared Function Listar_Voucher_Egresos() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Voucher_Egresos()
    End Function

    ''' <summary>
    ''' Filters by date range, project, person and currency; the guarantee-fund report below takes
    ''' the same filters minus the currency.
    ''' </summary>
    Public Shared Function Listar_Registro_Documentos(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal IdProyecto As Integer, ByVal IdPersona As Integer, ByVal Codigo_Moneda As String) As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Registro_Documentos(Fecha_Inicio, Fecha_Fin, IdProyecto, IdPersona, Codigo_Moneda)
    End Function

    Public Shared Function Listar_Documentos_Fondo_Garantia(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal IdProyecto As Integer, ByVal IdPersona As Integer) As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Documentos_Fondo_Garantia(Fecha_Inicio, Fecha_Fin, IdProyecto, IdPersona)
    End Function

    ''' <summary>
    ''' Detailed and summary cheque reports take the same filter string, so they can be called one
    ''' after the other with one value.
    ''' </summary>
    Public Shared Function Listar_Cheques(ByVal Filtro As String) As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Cheques(Filtro)
    End Function

    Public Shared Function Listar_Cheques_Resumen(ByVal Filtro As String) As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Cheques_Resumen(Filtro)
    End Function

    ''' <summary>
    ''' Adds two filters: a cancellation-flag string and a Boolean that is forwarded to the DAO with
    ''' the other filters.
    ''' </summary>
    Public Shared Function Listar_Documentos_Detraccion(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal IdProyecto As Integer, ByVal IdPersona As Integer, ByVal Codigo_Moneda As String, ByVal Flag_Cancelado_Detraccion As String, ByVal Flag_Fecha_Cancelacion As Boolean) As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Documentos_Detraccion(Fecha_Inicio, Fecha_Fin, IdProyecto, IdPersona, Codigo_Moneda, _
                                                Flag_Cancelado_Detraccion, Flag_Fecha_Cancelacion)
    End Function

    ''' <summary>
    ''' Ecuador-specific retention voucher report, separate from the general
    ''' Listar_Comprobante_Retencion below.
    ''' </summary>
    Public Shared Function Listar_Comprobante_Retencion_Ecuador() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Comprobante_Retencion_Ecuador()
    End Function
    ''' <summary>
    ''' Takes no filter, unlike Listar_Cheques above.
    ''' </summary>
    Public Shared Function Listar_Cheque() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Cheque()
    End Function

    Public Shared Function Listar_Financiamiento() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Financiamiento()
    End Function

    Public Shared Function Listar_Comprobante_Retencion() As DataSet
        Return Rpt_Cuenta_Por_Pagar_DAO.Listar_Comprobante_Retencion()
    End Function
End Class
