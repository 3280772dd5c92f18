' Stand-in for the data tier: Con_Cuenta_Por_Pagar_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Con_Cuenta_Por_Pagar_DAO

    Public Shared Function Listar_Egresos_Rendir(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Partidas_Gasto(IdProyecto As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProyecto)
    End Function
End Class
