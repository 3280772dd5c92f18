' Forwards requests on year-closing ledger records to Libro_Contable_Cierre_Anio_DAO. Each
' function returns the DAO's result as is.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class Libro_Contable_Cierre_Anio_BL
    Public Shared Function Listar_Todos(ByVal Anio As Integer) As DataTable
        Return Libro_Contable_Cierre_Anio_DAO.Listar_Todos(Anio)
    End Function
    ''' <summary>
    ''' Takes Codigo_Libro first, while Obtener_Periodo_Cerrado puts it last.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Libro As String, ByVal Anio As Integer, ByVal Mes As Integer) As Integer
        Return Libro_Contable_Cierre_Anio_DAO.Contar_Registro(Codigo_Libro, Anio, Mes)
    End Function
    Public Shared Function Nuevo(ByVal BE As Libro_Contable_Cierre_Anio_BE) As Boolean
        Return Libro_Contable_Cierre_Anio_DAO.Nuevo(BE)
    End Function
    ''' <summary>
    ''' Returns a String for the given year, month and ledger code.
    ''' </summary>
    Public Shared Function Obtener_Periodo_Cerrado(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Libro As String) As String
        Return Libro_Contable_Cierre_Anio_DAO.Obtener_Periodo_Cerrado(Anio, Mes, Codigo_Libro)
    End Function
    Public Shared Function Actualiza(ByVal BE As Libro_Contable_Cierre_Anio_BE) As Boolean
        Return Libro_Contable_Cierre_Anio_DAO.Actualiza(BE)
    End Function
End Class
