' Supplies report data sets by forwarding to RPT_Produccion_DAO's shared functions. The three
' Listar_Orden_Desarrollo variants each take a single order id (idod), and the production reports
' are keyed by company. Each DataSet is returned exactly as the DAO builds it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class RPT_Produccion_BL

    Public Shared Function Listar_Orden_Desarrollo_1(ByVal idod As Integer) As DataSet
        Return RPT_Produccion_DAO.Listar_Orden_Desarrollo_1(idod)
    End Function
    Public Shared Function Listar_Orden_Desarrollo_2(ByVal idod As Integer) As DataSet
        Return RPT_Produccion_DAO.Listar_Orden_Desarrollo_2(idod)
    End Function

    Public Shared Function Listar_Orden_Desarrollo_3(ByVal idod As Integer) As DataSet
        Return RPT_Produccion_DAO.Listar_Orden_Desarrollo_3(idod)
    End Function

    ''REPORTE PRODUCCION

    Public Shared Function Reporte_Orden_Produccion_1(ByVal idempresa As Integer, ByVal proceso As String) As DataSet
        ' Passes both idempresa and proceso in that order, while Reporte_Orden_Produccion_2 takes
        ' only the company.
        Return RPT_Produccion_DAO.Reporte_Orden_Produccion_1(idempresa, proceso)
    End Function

    Public Shared Function Reporte_Orden_Produccion_2(ByVal idempresa As Integer) As DataSet
        Return RPT_Produccion_DAO.Reporte_Orden_Produccion_2(idempresa)
    End Function

    ''' <summary>
    ''' idcoleccion has no declared type, so it is an Object parameter and any value passes through
    ''' to the DAO unchecked.
    ''' </summary>
    Public Shared Function Reporte_Colecciones_OD(ByVal idcoleccion) As DataSet
        Return RPT_Produccion_DAO.Reporte_Colecciones_OD(idcoleccion)
    End Function

End Class
