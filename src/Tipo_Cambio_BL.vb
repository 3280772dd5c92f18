Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio de la tabla Tipo_Cambio
''' </summary>
Public Class Tipo_Cambio_BL
    ''' <summary>
    ''' Metodo que devuelve un DataTable de todos los tipos de cambio de un mes 
    ''' </summary>
    Public Shared Function Listar_Todos(Anio As Integer, Mes As Integer) As DataTable
        ' Anio and Mes reach the data layer unchanged; no range check is made in this layer.
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Listar_Todos(Anio, Mes)
    End Function

    ''' <summary>
    ''' Metodo que Devuelve un entero si existe o no el tipo de cambio
    ''' </summary>
    Public Shared Function Contar_Registro(Codigo_Moneda As String, Fecha As Date) As Integer
        ' The count comes straight from the data layer for one currency and date; this layer adds
        ' no rule of its own.
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Contar_Registro(Codigo_Moneda, Fecha)
    End Function

    ''' <summary>
    ''' Metodo que Crea un nuevo tipo de cambio
    ''' </summary>
    Public Shared Function Nuevo(BE As Tipo_Cambio_BE) As Boolean
        ' No check for an existing rate on the same currency and date is made here before the
        ' insert.
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve un tipo de cambio
    ''' </summary>
    Public Shared Function Obtener(Codigo_Moneda As String, Fecha As Date) As Tipo_Cambio_BE
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Obtener(Codigo_Moneda, Fecha)
    End Function

    ''' <summary>
    ''' Metodo que Actualiza un tipo de cambio
    ''' </summary>
    Public Shared Function Actualiza(BE As Tipo_Cambio_BE) As Boolean
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve el tipo de cambio venta del dia
    ''' </summary>
    Public Shared Function Obtener_TC_Venta(Codigo_Moneda As String, Fecha As Date) As Decimal
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Obtener_TC_Venta(Codigo_Moneda, Fecha)
    End Function

    ''' <summary>
    ''' Metodo que devuelve el tipo de cambio comercial del dia
    ''' </summary>
    Public Shared Function Obtener_TC_Comercial(Codigo_Moneda As String, Fecha As Date) As Decimal
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Obtener_TC_Comercial(Codigo_Moneda, Fecha)
    End Function

    ''' <summary>
    ''' Metodo que devuelve el tipo de cambio COMERCIAL O VENTA DEL DIA
    ''' </summary>
    Public Shared Function Obtener_Variable(Codigo_Moneda As String, Fecha As Date, Filtro As String) As Decimal
        ' Filtro is forwarded unchanged, so which values pick the commercial or the sale rate is
        ' decided by the data layer.
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Obtener_Variable(Codigo_Moneda, Fecha, Filtro)
    End Function

    ''' <summary>
    ''' Metodo que Obtiene el ultimo tipo de cambio registardo
    ''' </summary>
    Public Shared Function Listar_Ultimo_TC(Anio As Integer) As DataTable
        ' Only the year is sent; which rate counts as the last one is decided by the data layer.
        Return TelviZo.DataAccess.Tipo_Cambio_DAO.Listar_Ultimo_TC(Anio)
    End Function


End Class
