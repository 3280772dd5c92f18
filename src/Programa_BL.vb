Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Forwards to Programa_DAO. A program is a header plus detail rows, written together as a
''' Programa_BE and a DataTable.
''' </summary>
Public Class Programa_BL
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Programa_DAO.Listar_Todos_Cabecera()
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Programa As Integer) As DataTable
        Return Programa_DAO.Listar_Todos_Detalles(Codigo_Programa)
    End Function

    ''' <summary>
    ''' Nuevo and Actualiza each pass the header entity and TBDet in one DAO call, so the header and
    ''' its details are saved by the same call.
    ''' </summary>
    Public Shared Function Nuevo(BE As Programa_BE, TBDet As DataTable) As Boolean
        Return Programa_DAO.Nuevo(BE, TBDet)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Programa As Integer) As Programa_BE
        Return Programa_DAO.Obtener_Cabecera(Codigo_Programa)
    End Function

    Public Shared Function Actualiza(BE As Programa_BE, TBDet As DataTable) As Boolean
        Return Programa_DAO.Actualiza(BE, TBDet)
    End Function

    ''' <summary>
    ''' Both Lista_CB methods lack an As clause and return Object.
    ''' </summary>
    Public Shared Function Lista_CB_Cabecera()
        Return Programa_DAO.Lista_CB_Cabecera()
    End Function

    Public Shared Function Lista_CB_Detalles(Codigo_Programa As Integer)
        Return Programa_DAO.Lista_CB_Detalles(Codigo_Programa)
    End Function
End Class
