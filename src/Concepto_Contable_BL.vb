Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

''' <summary>
''' Shared pass-throughs to Concepto_Contable_DAO. A concept and its per-year details are written
''' through separate calls, Nuevo and Nuevo_Detalles.
''' </summary>
Public Class Concepto_Contable_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Concepto_Contable_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Details are listed per Anio, matching Obtener_Cuenta, which needs both the concept code and
    ''' the year.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(Anio As Integer) As DataTable
        Return Concepto_Contable_DAO.Listar_Todos_Detalles(Anio)
    End Function

    Public Shared Function Nuevo(BE As Concepto_Contable_BE) As Boolean
        Return Concepto_Contable_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Nuevo_Detalles takes the same entity type as Nuevo; the DAO decides which fields it reads.
    ''' </summary>
    Public Shared Function Nuevo_Detalles(BE As Concepto_Contable_BE) As Boolean
        Return Concepto_Contable_DAO.Nuevo_Detalles(BE)
    End Function

    Public Shared Function Obtener(Codigo_Concepto As Integer) As Concepto_Contable_BE
        Return Concepto_Contable_DAO.Obtener(Codigo_Concepto)
    End Function

    Public Shared Function Obtener_Cuenta(Codigo_Concepto As Integer, Anio As Integer) As String
        Return Concepto_Contable_DAO.Obtener_Cuenta(Codigo_Concepto, Anio)
    End Function

    Public Shared Function Actualiza(BE As Concepto_Contable_BE) As Boolean
        Return Concepto_Contable_DAO.Actualiza(BE)
    End Function
End Class
