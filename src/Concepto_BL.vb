' Forwards concept operations to Concepto_DAO through Shared methods (listing, per-year details,
' creation, lookup, account and variable queries, update) and returns each DAO result untouched.
Imports TelviZo.DataAccess
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities

Public Class Concepto_BL

    Public Shared Function Listar_Todos() As DataTable
        Return Concepto_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' The detail listing and Obtener_Cuenta are scoped by Anio, while Listar_Todos and Obtener
    ''' take no year.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Anio As Integer) As DataTable
        Return Concepto_DAO.Listar_Todos_Detalles(Anio)
    End Function

    Public Shared Function Nuevo(ByVal BE As Concepto_BE) As Boolean
        Return Concepto_DAO.Nuevo(BE)
    End Function

    Public Shared Function Nuevo_Detalles(ByVal BE As Concepto_BE) As Boolean
        Return Concepto_DAO.Nuevo_Detalles(BE)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Concepto As Integer) As Concepto_BE
        Return Concepto_DAO.Obtener(Codigo_Concepto)
    End Function

    Public Shared Function Obtener_Cuenta(ByVal Codigo_Concepto As Integer, ByVal Anio As Integer) As String
        Return Concepto_DAO.Obtener_Cuenta(Codigo_Concepto, Anio)
    End Function


    ''' <summary>
    ''' Returns a String selected by concept code and a Filtro text; an empty Filtro is sent as is.
    ''' </summary>
    Public Shared Function Obtener_Variable(ByVal Codigo_Concepto As Integer, ByVal Filtro As String) As String
        Return Concepto_DAO.Obtener_Variable(Codigo_Concepto, Filtro)
    End Function


    Public Shared Function Actualiza(ByVal BE As Concepto_BE) As Boolean
        Return Concepto_DAO.Actualiza(BE)
    End Function

End Class
