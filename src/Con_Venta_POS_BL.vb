Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Read-only reporting calls; each forwards its arguments to Con_Venta_POS_DAO and returns the
''' DataTable it builds.
''' </summary>
Public Class Con_Venta_POS_BL
    ''' <summary>
    ''' Top, Importe_Cantidad and Asc_Desc are passed as given, with no range or value check here,
    ''' so a zero or negative Top reaches the DAO as is.
    ''' </summary>
    Public Shared Function Listar_Ranking_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date, Top As Integer, Importe_Cantidad As String, Asc_Desc As String) As DataTable
        Return Con_Venta_POS_DAO.Listar_Ranking_Ventas(Fecha_Inicio, Fecha_Fin, Top, Importe_Cantidad, Asc_Desc)
    End Function

    Public Shared Function Listar_Ranking_Clientes(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return Con_Venta_POS_DAO.Listar_Ranking_Clientes(Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar As Integer, Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return Con_Venta_POS_DAO.Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar, Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Analisis_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return Con_Venta_POS_DAO.Listar_Analisis_Ventas(Fecha_Inicio, Fecha_Fin)
    End Function


End Class
