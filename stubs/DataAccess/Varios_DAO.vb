' Stand-in for the data tier: Varios_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Varios_DAO

    Public Shared Function Bytes2Image(bytes As Byte()) As System.Drawing.Image
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), bytes)
    End Function

    Public Shared Function costoVenta(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function DetalleCodigos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ejecutaProcedimiento(procedimiento As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), procedimiento)
    End Function

    Public Shared Function envioEmail(de As String, para As String, asunto As String, mensaje As String, flag_envio As String, adjunto As String, GestorCorreo As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), de, para, asunto, mensaje, flag_envio, adjunto, GestorCorreo)
    End Function

    Public Shared Function existeProcedimiento(procedimiento As String) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), procedimiento)
    End Function

    Public Shared Function Image2Bytes(img As System.Drawing.Image) As Byte()
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), img)
    End Function

    Public Shared Function ListaCBCanalNegocio() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaCBColores() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaCBMonedas(Codigo_Moneda As String, Fecha_Documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda, Fecha_Documento)
    End Function

    Public Shared Function ListaCBTipoIdentidad() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarTodos_Dcto_Linea_SedeCentral(Codigo_Lista As Integer, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Lista, Con)
    End Function

    Public Shared Function Lista_CB_Colores() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Credencial() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Distrito() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Mes() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Monedas(Codigo_Moneda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Moneda)
    End Function

    Public Shared Function Lista_CB_PuntoEmision(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Lista_CB_Tipo_Cuenta() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipo_Documento_Identidad() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipo_Movimiento_Almacen() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipo_Persona() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function NivelesStockTienda(fecha As Date, marca As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fecha, marca)
    End Function

    Public Shared Function ObenerDiasPago(Codigo_ForPag As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_ForPag)
    End Function

    Public Shared Function ObenerIGV() As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ObenerIVA(Parametro As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Parametro)
    End Function

    Public Shared Function ObenerStock(Codigo_Almacen As String, Codigo_Producto As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Codigo_Producto)
    End Function

    Public Shared Function ObtieneCostoKardex(idempresa As Integer, anio As Integer, fecha As Date, idalmacen As Integer, codigo_producto As String, codigo_moneda As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, anio, fecha, idalmacen, codigo_producto, codigo_moneda)
    End Function

    Public Shared Function ProbarConexion(Servidor As String, BD As String, Usuario As String, PWD As String, Filtro As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Servidor, BD, Usuario, PWD, Filtro)
    End Function

    Public Shared Function rankingTablas(top As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), top)
    End Function

    Public Shared Function sysParametroNet(parametro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), parametro)
    End Function

    Public Shared Function Tasa_IGV(Anio As Integer, Mes As Integer) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes)
    End Function

    Public Shared Function TransferenciaEntreAlmacenes(idempresa As Integer, desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, desde, hasta)
    End Function
End Class
