' Stand-in for the data tier: Rpt_Cuenta_Por_Pagar_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Cuenta_Por_Pagar_DAO

    Public Shared Function Listar_Cheque() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Cheques(Filtro As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Cheques_Resumen(Filtro As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Cheque_Recibo() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Comprobante_Retencion() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Comprobante_Retencion_Ecuador() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Documentos_Detraccion(Fecha_Inicio As Date, Fecha_Fin As Date, IdProyecto As Integer, IdPersona As Integer, Codigo_Moneda As String, Flag_Cancelado_Detraccion As String, Flag_Fecha_Cancelacion As Boolean) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, IdProyecto, IdPersona, Codigo_Moneda, Flag_Cancelado_Detraccion, Flag_Fecha_Cancelacion)
    End Function

    Public Shared Function Listar_Documentos_Fondo_Garantia(Fecha_Inicio As Date, Fecha_Fin As Date, IdProyecto As Integer, IdPersona As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, IdProyecto, IdPersona)
    End Function

    Public Shared Function Listar_Financiamiento() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Programacion_Pagos() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Registro_Documentos(Fecha_Inicio As Date, Fecha_Fin As Date, IdProyecto As Integer, IdPersona As Integer, Codigo_Moneda As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, IdProyecto, IdPersona, Codigo_Moneda)
    End Function

    Public Shared Function Listar_Voucher_Egresos() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
