' Forwards opening-balance calculation, listing, lookup, update, insert and counting to
' Saldos_Iniciales_DAO. Single records are addressed by warehouse code, year and product code
' together.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Saldos_Iniciales_BL

    ''' <summary>
    ''' Takes the year first and the warehouse second, the reverse of ListarTodos, Obetener and
    ''' ContarRegistro, plus a Fecha; it returns the DAO's Boolean.
    ''' </summary>
    Public Shared Function Calcular(ByVal Anio As Integer, ByVal Codigo_Almacen As String, ByVal Fecha As Date) As Boolean
        Return Saldos_Iniciales_DAO.Calcular(Anio, Codigo_Almacen, Fecha)
    End Function

    Public Shared Function ListarTodos(ByVal Codigo_Almacen As String, Anio As Integer) As DataTable
        Return Saldos_Iniciales_DAO.ListarTodos(Codigo_Almacen, Anio)
    End Function

    Public Shared Function Obetener(ByVal Codigo_Almacen As String, Anio As Integer, ByVal Codigo_Producto As String) As Saldos_Iniciales_BE
        Return Saldos_Iniciales_DAO.Obetener(Codigo_Almacen, Anio, Codigo_Producto)
    End Function

    Public Shared Function Actualiza(ByVal BE As Saldos_Iniciales_BE) As Boolean
        Return Saldos_Iniciales_DAO.Actualiza(BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Saldos_Iniciales_BE) As Boolean
        Return Saldos_Iniciales_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Returns the DAO's Integer count for the warehouse, year and product code passed in,
    ''' unchanged.
    ''' </summary>
    Public Shared Function ContarRegistro(ByVal Codigo_Almacen As String, Anio As Integer, ByVal Codigo_Producto As String) As Integer
        Return Saldos_Iniciales_DAO.ContarRegistro(Codigo_Almacen, Anio, Codigo_Producto)
    End Function

End Class
