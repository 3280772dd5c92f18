' Stand-in for the data tier: Documento_Caja_Sede_Central_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_Caja_Sede_Central_DAO

    Public Shared Function Actualiza(Flag_Central As String, BE As Documento_Caja_Sede_Central_BE, Nro_Items As Integer, BE_Kardex As Kardex_POS_BE, Con As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Flag_Central, BE, Nro_Items, BE_Kardex, Con)
    End Function

    Public Shared Function ListaCabecera_Documento(codigo_documneto As String, Fecha_Incio As Date, Fecha_Fin As Date, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documneto, Fecha_Incio, Fecha_Fin, Con)
    End Function

    Public Shared Function ListaCBSerie(Flag_DocManual As String, Codigo_Documento As String, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_DocManual, Codigo_Documento, Con)
    End Function

    Public Shared Function ListaDetalle(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Transaccion, Con)
    End Function

    Public Shared Function ListaDetalleNotaCredito(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Transaccion, Con)
    End Function

    Public Shared Function ListaMovimiento(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Transaccion, Con)
    End Function

    Public Shared Function ListaNotaCredito_Cabecera(Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Con)
    End Function

    Public Shared Function ListaNotaCredito_Movimientos(Codigo_Transaccion As Integer, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Transaccion, Con)
    End Function

    Public Shared Function Nuevo(Flag_Central As String, BE As Documento_Caja_Sede_Central_BE, BE_Kardex As Kardex_POS_BE, Con As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Flag_Central, BE, BE_Kardex, Con)
    End Function

    Public Shared Function NuevoMovimiento(BE As Documento_Caja_Sede_Central_BE, BECierreCaja As Cierre_Caja_BE, Con As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BECierreCaja, Con)
    End Function

    Public Shared Function NuevoMovimiento_Venta(BE As Documento_Caja_Sede_Central_BE, BECierreCaja As Cierre_Caja_BE, Con As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BECierreCaja, Con)
    End Function

    Public Shared Function ObtenerCabecera(Codigo_Transaccion As Integer, Con As String) As Documento_Caja_Sede_Central_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Transaccion, Con)
    End Function

    Public Shared Function ObtenerCabecera_Documento(Numero_Serie As Integer, Numero_Documento As Integer, Codigo_Documento_Pos As String, Flag_Pos_Manual As String, Codigo_Movimiento_Caja As Integer, Con As String) As Documento_Caja_Sede_Central_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Numero_Serie, Numero_Documento, Codigo_Documento_Pos, Flag_Pos_Manual, Codigo_Movimiento_Caja, Con)
    End Function
End Class
