Imports TelviZo.DataAccess

''' <summary>
''' Historial Precios BL
''' </summary>
Public Class HistorialPrecios_BL

    ''' <summary>
    ''' Instancia de Acceso a Datos
    ''' </summary>
    Private DAO As New HistorialPrecios_DAO

    ''' <summary>
    ''' devuelve el historial de precios de compra por Producto por fecha
    ''' </summary>
    ''' <param name="codigo_producto">Codigo del Producto a buscar</param>
    ''' <returns>DataTable()</returns>
    Public Function historialPreciosPorProductoPorFecha(ByVal codigo_producto As String,
                                                        ByVal desde As Date, ByVal hasta As Date) As DataTable
        ' Unlike the other classes here, this one is instance-based. Each HistorialPrecios_BL
        ' creates its own HistorialPrecios_DAO, and every call goes through that instance.
        Return DAO.HistorialPreciosPorProductoPorFecha(codigo_producto, desde, hasta)
    End Function

    ''' <summary>
    ''' devuelve el historial de precios de compra por Producto por fecha, en todas las empresas
    ''' </summary>
    ''' <param name="codigo_producto">Codigo del Producto a buscar</param>
    ''' <returns>Object Table</returns>
    Public Function HistorialPreciosPorProductoPorFechaMostrarTodo(ByVal codigo_producto As String,
                                                                   ByVal desde As Date, ByVal hasta As Date)
        ' No As clause is declared, so the result is typed Object and callers must cast it before
        ' using it as a table.
        Return DAO.HistorialPreciosPorProductoPorFechaMostrarTodo(codigo_producto, desde, hasta)
    End Function

    ''' <summary>
    ''' Busca la tendencia de precios
    ''' </summary>
    ''' <param name="desde">fecha desde</param>
    ''' <param name="hasta">fecha hasta</param>
    ''' <param name="idpersona">Proveedor (idpersona)</param>
    ''' <param name="codigo_producto">Producto(codigo producto)</param>
    ''' <param name="codigo_moneda">Moneda (codigo moneda)</param>
    ''' <param name="filtro">articulado</param>
    ''' <returns>DataTable()</returns>
    Public Function TendenciaPrecios(desde As Date,
                                     hasta As Date,
                                     idpersona As Integer,
                                     codigo_producto As String,
                                     codigo_moneda As String,
                                     filtro As String) As DataTable
        ' All six filters are forwarded in this order; idpersona and codigo_moneda are not checked
        ' here.
        Return DAO.TendenciaPrecios(desde, hasta, idpersona, codigo_producto, codigo_moneda, filtro)
    End Function
End Class
