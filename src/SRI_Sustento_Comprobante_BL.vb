Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

''' <summary>
''' Pass-through to SRI_Sustento_Comprobante_DAO. Nothing in this class looks for an existing
''' Codigo_Sustento before Nuevo.
''' </summary>
Public Class SRI_Sustento_Comprobante_BL
    ''' <summary>
    ''' Shared like every member, so no instance state; the DAO's table returns unchanged.
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable
        Listar_Todos = SRI_Sustento_Comprobante_DAO.Listar_Todos()
    End Function

    Public Shared Function Nuevo(ByVal BE As SRI_Sustento_Comprobante_BE) As Boolean
        ' The DAO's Boolean returns unchanged; DAO exceptions propagate to the caller.
        Nuevo = SRI_Sustento_Comprobante_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Sustento As String) As SRI_Sustento_Comprobante_BE
        ' Codigo_Sustento reaches the DAO untrimmed and unchecked for null.
        Obtener = SRI_Sustento_Comprobante_DAO.Obtener(Codigo_Sustento)
    End Function

    Public Shared Function Actualiza(ByVal BE As SRI_Sustento_Comprobante_BE) As Boolean
        ' No transaction is opened here; any ambient one the caller holds applies.
        Actualiza = SRI_Sustento_Comprobante_DAO.Actualiza(BE)
    End Function
End Class
