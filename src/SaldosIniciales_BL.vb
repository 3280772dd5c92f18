' Shared pass-throughs to SaldosIniciales_DAO for opening balances per warehouse, year and
' product: a Calcular run, a listing, a single lookup, a count, an insert, an update and a delete.
' Each one returns the DAO result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class SaldosIniciales_BL
    ''' <summary>
    ''' Takes the year, the warehouse code and a date, and reports success exactly as
    ''' SaldosIniciales_DAO.Calcular returns it.
    ''' </summary>
    Public Shared Function Calcular(ByVal Anio As Integer, ByVal Codigo_Almacen As String, ByVal Fecha As DateTime) As Boolean
        Return SaldosIniciales_DAO.Calcular(Anio, Codigo_Almacen, Fecha)
    End Function
    ''' <summary>
    ''' Codigo_Almacen is an Integer here but a String in Calcular, Obetener and ContarRegistro, and
    ''' the argument order is warehouse then year.
    ''' </summary>
    Public Shared Function ListarTodos(ByVal Codigo_Almacen As Integer, ByVal Anio As Integer) As DataTable
        Return SaldosIniciales_DAO.ListarTodos(Codigo_Almacen, Anio)
    End Function
    Public Shared Function Obetener(ByVal Codigo_Almacen As String, ByVal Anio As Integer, ByVal Codigo_Producto As String) As SaldosIniciales_BE
        Return SaldosIniciales_DAO.Obetener(Codigo_Almacen, Anio, Codigo_Producto)
    End Function
    Public Shared Function Actualiza(ByVal BE As SaldosIniciales_BE) As Boolean
        Return SaldosIniciales_DAO.Actualiza(BE)
    End Function
    Public Shared Function Nuevo(ByVal BE As SaldosIniciales_BE) As Boolean
        Return SaldosIniciales_DAO.Nuevo(BE)
    End Function
    ''' <summary>
    ''' Uses the same warehouse, year and product triple as Obetener, and the integer count comes
    ''' from the DAO.
    ''' </summary>
    Public Shared Function ContarRegistro(ByVal Codigo_Almacen As String, ByVal Anio As Integer, ByVal Codigo_Producto As String) As Integer
        Return SaldosIniciales_DAO.ContarRegistro(Codigo_Almacen, Anio, Codigo_Producto)
    End Function

    ''' <summary>
    ''' Takes the warehouse as an Integer idalmacen placed after the product code, an order that
    ''' differs from Obetener and ContarRegistro.
    ''' </summary>
    Public Shared Function eliminar(ByVal codigo_producto As String, ByVal idalmacen As Integer, ByVal anio As Integer) As Boolean
        Return SaldosIniciales_DAO.eliminar(codigo_producto, idalmacen, anio)
    End Function
End Class
