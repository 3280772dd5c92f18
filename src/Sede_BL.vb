Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Follows the same header-plus-details pattern as Programa_BL, forwarding to Sede_DAO.
''' </summary>
Public Class Sede_BL
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Sede_DAO.Listar_Todos_Cabecera()
    End Function

    ''' <summary>
    ''' The filtro string is passed to the DAO unchanged.
    ''' </summary>
    Public Shared Function Listar_Trabajador_Sede(filtro As String) As DataTable
        Return Sede_DAO.Listar_Trabajador_Sede(filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Sede As Integer) As DataTable
        Return Sede_DAO.Listar_Todos_Detalles(Codigo_Sede)
    End Function

    ''' <summary>
    ''' Nuevo and Actualiza send the Sede_BE header and the TBDet detail table together in one DAO
    ''' call.
    ''' </summary>
    Public Shared Function Nuevo(BE As Sede_BE, TBDet As DataTable) As Boolean
        Return Sede_DAO.Nuevo(BE, TBDet)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Sede As Integer) As Sede_BE
        Return Sede_DAO.Obtener_Cabecera(Codigo_Sede)
    End Function

    Public Shared Function Actualiza(BE As Sede_BE, TBDet As DataTable) As Boolean
        Return Sede_DAO.Actualiza(BE, TBDet)
    End Function

    ''' <summary>
    ''' Lista_CB_Cabecera and Lista_CB_Detalles have no As clause, so they return Object.
    ''' </summary>
    Public Shared Function Lista_CB_Cabecera()
        Return Sede_DAO.Lista_CB_Cabecera()
    End Function

    Public Shared Function Lista_CB_Detalles(Codigo_Sede As Integer)
        Return Sede_DAO.Lista_CB_Detalles(Codigo_Sede)
    End Function
End Class
