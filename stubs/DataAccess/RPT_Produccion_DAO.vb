' Stand-in for the data tier: RPT_Produccion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class RPT_Produccion_DAO

    Public Shared Function Listar_Orden_Desarrollo_1(idod As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Listar_Orden_Desarrollo_2(idod As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Listar_Orden_Desarrollo_3(idod As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Reporte_Colecciones_OD(idcoleccion As Object) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcoleccion)
    End Function

    Public Shared Function Reporte_Orden_Produccion_1(idempresa As Integer, proceso As String) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa, proceso)
    End Function

    Public Shared Function Reporte_Orden_Produccion_2(idempresa As Integer) As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idempresa)
    End Function
End Class
