' Stand-in for the data tier: Con_Venta_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Con_Venta_POS_DAO

    Public Shared Function Listar_Analisis_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Ranking_Clientes(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Ranking_Clientes_Detallado(Codigo_Auxiliar As Integer, Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Auxiliar, Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Ranking_Ventas(Fecha_Inicio As Date, Fecha_Fin As Date, Top As Integer, Importe_Cantidad As String, Asc_Desc As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Top, Importe_Cantidad, Asc_Desc)
    End Function
End Class
