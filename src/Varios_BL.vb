' Static collection of lookups and utilities forwarded to Varios_DAO: Lista_CB_ and ListaCB lists,
' parameter lookups, stock and cost queries, connection testing, email sending, stored-procedure
' checks and Image/byte conversion. Nothing is computed here; each method returns the DAO result
' unchanged. Many list methods omit a return type and so return Object, which callers must convert
' before using it.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Varios_BL
    Public Shared Function Lista_CB_Tipo_Cuenta()
        Return Varios_DAO.Lista_CB_Tipo_Cuenta()
    End Function
    Public Shared Function ObenerIVA(ByVal Parametro As String) As Decimal
        Return Varios_DAO.ObenerIVA(Parametro)
    End Function
    Public Shared Function ObenerDiasPago(ByVal Codigo_ForPag As String) As Integer
        Return Varios_DAO.ObenerDiasPago(Codigo_ForPag)
    End Function
    Public Shared Function Lista_CB_Tipo_Persona()
        Return Varios_DAO.Lista_CB_Tipo_Persona()
    End Function
    Public Shared Function Lista_CB_Colores()
        Return Varios_DAO.Lista_CB_Colores()
    End Function
    Public Shared Function Lista_CB_Tipo_Documento_Identidad()
        Return Varios_DAO.Lista_CB_Tipo_Documento_Identidad()
    End Function
    Public Shared Function Lista_CB_Tipo_Movimiento_Almacen()
        Return Varios_DAO.Lista_CB_Tipo_Movimiento_Almacen()
    End Function
    ''' <summary>
    ''' The credentials arrive as plain parameters and go straight to Varios_DAO.ProbarConexion. The
    ''' Boolean is the DAO's verdict; this layer adds no timeout or exception handling of its own.
    ''' </summary>
    Public Shared Function ProbarConexion(ByVal Servidor As String, ByVal BD As String, ByVal Usuario As String, ByVal PWD As String, ByVal Filtro As String) As Boolean
        Return Varios_DAO.ProbarConexion(Servidor, BD, Usuario, PWD, Filtro)
    End Function
    Public Shared Function Lista_CB_Credencial() As DataTable
        Return Varios_DAO.Lista_CB_Credencial()
    End Function
    Public Shared Function Lista_CB_Mes()
        Return Varios_DAO.Lista_CB_Mes()
    End Function
    Public Shared Function Lista_CB_Monedas(ByVal Codigo_Moneda As String)
        Return Varios_DAO.Lista_CB_Monedas(Codigo_Moneda)
    End Function
    ''' <summary>
    ''' These two wrappers let callers convert an Image to Byte() and back, for example to produce
    ''' the Byte() that Imagen_BL.Actualiza accepts.
    ''' </summary>
    Public Shared Function Image2Bytes(ByVal img As Image) As Byte()
        Return Varios_DAO.Image2Bytes(img)
    End Function
    Public Shared Function Bytes2Image(ByVal bytes() As Byte) As Image
        Return Varios_DAO.Bytes2Image(bytes)
    End Function
    Public Shared Function Lista_CB_Distrito() As DataTable
        Return Varios_DAO.Lista_CB_Distrito()
    End Function
    Public Shared Function ListarTodos_Dcto_Linea_SedeCentral(ByVal Codigo_Lista As Integer, ByVal Con As String) As DataTable
        Return Varios_DAO.ListarTodos_Dcto_Linea_SedeCentral(Codigo_Lista, Con)
    End Function
    Public Shared Function Lista_CB_PuntoEmision(ByVal Flag_SC As Boolean)
        Return Varios_DAO.Lista_CB_PuntoEmision(Flag_SC)
    End Function
    Public Shared Function ListaCBColores()
        Return Varios_DAO.ListaCBColores()
    End Function
    ''' <summary>
    ''' Fecha_Documento is an optional String. It is passed on as is, and Varios_DAO.ListaCBMonedas
    ''' decides how an omitted value is treated.
    ''' </summary>
    Public Shared Function ListaCBMonedas(ByVal Codigo_Moneda As String, Optional ByVal Fecha_Documento As String = "")
        Return Varios_DAO.ListaCBMonedas(Codigo_Moneda, Fecha_Documento)
    End Function
    Public Shared Function ListaCBCanalNegocio()
        Return Varios_DAO.ListaCBCanalNegocio()
    End Function
    Public Shared Function ListaCBTipoIdentidad()
        Return Varios_DAO.ListaCBTipoIdentidad()
    End Function
    Public Shared Function ObenerIGV() As Decimal
        Return Varios_DAO.ObenerIGV()
    End Function
    Public Shared Function ObenerStock(ByVal Codigo_Almacen As String, ByVal Codigo_Producto As String) As Decimal
        Return Varios_DAO.ObenerStock(Codigo_Almacen, Codigo_Producto)
    End Function


    ''' <summary>
    ''' Returns the DAO's String rather than a Boolean. flag_envio, adjunto and GestorCorreo go
    ''' through unchanged, so this layer neither checks addresses nor reads attachments itself.
    ''' </summary>
    Public Shared Function envioEmail(ByVal de As String, ByVal para As String, ByVal asunto As String, ByVal mensaje As String, ByVal flag_envio As String, ByVal adjunto As String, ByVal GestorCorreo As Integer) As String
        Return Varios_DAO.envioEmail(de, para, asunto, mensaje, flag_envio, adjunto, GestorCorreo)
    End Function

    ''' <summary>
    ''' Both this method and ejecutaProcedimiento take a procedure name as a string. Checking before
    ''' executing is up to the caller, since neither wrapper calls the other.
    ''' </summary>
    Public Shared Function existeProcedimiento(ByVal procedimiento As String) As Boolean
        Return Varios_DAO.existeProcedimiento(procedimiento)
    End Function


    Public Shared Function ejecutaProcedimiento(ByVal procedimiento As String) As Boolean
        Return Varios_DAO.ejecutaProcedimiento(procedimiento)
    End Function

    ''' <summary>
    ''' Anio and Mes are passed as integers with no range check, so a month outside 1 to 12 reaches
    ''' the DAO as given.
    ''' </summary>
    Public Shared Function Tasa_IGV(ByVal Anio As Integer, ByVal Mes As Integer) As Decimal
        Return Varios_DAO.Tasa_IGV(Anio, Mes)
    End Function

    ''' <summary>
    ''' top is passed on without clamping, so zero or negative values reach the DAO unchanged.
    ''' </summary>
    Public Shared Function rankingTablas(ByVal top As Integer) As DataTable
        Return Varios_DAO.rankingTablas(top)
    End Function
    Public Shared Function costoVenta(ByVal desde As Date, ByVal hasta As Date)
        Return Varios_DAO.costoVenta(desde, hasta)
    End Function
    Public Shared Function TransferenciaEntreAlmacenes(ByVal idempresa As Integer, ByVal desde As Date, ByVal hasta As Date)
        Return Varios_DAO.TransferenciaEntreAlmacenes(idempresa, desde, hasta)
    End Function
    Public Shared Function sysParametroNet(ByVal parametro As String)
        Return Varios_DAO.sysParametroNet(parametro)
    End Function

    Public Shared Function NivelesStockTienda(ByVal fecha As Date, ByVal marca As String)
        Return Varios_DAO.NivelesStockTienda(fecha, marca)
    End Function

    Public Shared Function DetalleCodigos() As DataTable
        Return Varios_DAO.DetalleCodigos()
    End Function
    ''' <summary>
    ''' Six inputs go to Varios_DAO.ObtieneCostoKardex in the same order. Both anio and fecha are
    ''' passed, and this layer does not check that they agree.
    ''' </summary>
    Public Shared Function ObtieneCostoKardex(ByVal idempresa As Integer, ByVal anio As Integer, ByVal fecha As Date, ByVal idalmacen As Integer, ByVal codigo_producto As String, ByVal codigo_moneda As String) As Decimal
        Return Varios_DAO.ObtieneCostoKardex(idempresa, anio, fecha, idalmacen, codigo_producto, codigo_moneda)
    End Function

End Class
