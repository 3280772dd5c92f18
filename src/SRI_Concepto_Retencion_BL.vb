' Forwards retention concept records to SRI_Concepto_Retencion_DAO by Codigo_Concepto_Retencion,
' returning each DAO result unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class SRI_Concepto_Retencion_BL
    Public Shared Function Listar_Todos() As DataTable
        Listar_Todos = SRI_Concepto_Retencion_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Counts the records for one code. Nuevo does no check of its own, so a caller that wants to
    ''' avoid duplicate codes must call this first and test for a count above zero.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Concepto_Retencion As String) As Integer
        Contar_Registro = SRI_Concepto_Retencion_DAO.Contar_Registro(Codigo_Concepto_Retencion)
    End Function

    Public Shared Function Nuevo(ByVal BE As SRI_Concepto_Retencion_BE) As Boolean
        Nuevo = SRI_Concepto_Retencion_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Concepto_Retencion As String) As SRI_Concepto_Retencion_BE
        Obtener = SRI_Concepto_Retencion_DAO.Obtener(Codigo_Concepto_Retencion)
    End Function

    Public Shared Function Actualiza(ByVal BE As SRI_Concepto_Retencion_BE) As Boolean
        Actualiza = SRI_Concepto_Retencion_DAO.Actualiza(BE)
    End Function
End Class
