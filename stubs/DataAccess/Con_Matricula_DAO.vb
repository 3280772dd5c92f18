' Stand-in for the data tier: Con_Matricula_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Con_Matricula_DAO

    Public Shared Function Listar_Membresia_Asistencias(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Membresia_Asistencias(Codigo_Matricula As Integer, Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Matricula, Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Membresia_Movimientos(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function
End Class
