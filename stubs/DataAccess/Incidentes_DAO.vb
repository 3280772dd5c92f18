' Stand-in for the data tier: Incidentes_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Incidentes_DAO

    Public Shared Function Actualiza(BE As Incidentes_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(idIncidente As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idIncidente)
    End Function

    Public Shared Function Eliminar(idIncidente As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idIncidente)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Listar_Todos_Gastos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function Nuevo(BE As Incidentes_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idIncidente As Integer) As Incidentes_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idIncidente)
    End Function
End Class
