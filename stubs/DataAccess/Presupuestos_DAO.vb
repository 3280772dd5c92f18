' Stand-in for the data tier: Presupuestos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Presupuestos_DAO

    Public Shared Function Actualiza(BE As Presupuesto_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anular(Codigo_Presupuesto As Integer, Codigo_Proyecto As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Presupuesto, Codigo_Proyecto)
    End Function

    Public Shared Function Listar_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Detalles_Partidas(Codigo_Presupuesto As Integer, Codigo_Proyecto As Integer, Anio_Inicio As Integer, Mes_Inicio As Integer, Mes_Duracion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Presupuesto, Codigo_Proyecto, Anio_Inicio, Mes_Inicio, Mes_Duracion)
    End Function

    Public Shared Function Nuevo(BE As Presupuesto_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Presupuesto As Integer, Codigo_Proyecto As Integer) As Presupuesto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Presupuesto, Codigo_Proyecto)
    End Function
End Class
