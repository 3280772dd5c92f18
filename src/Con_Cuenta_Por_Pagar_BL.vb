''' <summary>
''' Forwards accounts-payable queries to Con_Cuenta_Por_Pagar_DAO by full namespace: one bounded by
''' a date range and Filtro, one by project id.
''' </summary>
Public Class Con_Cuenta_Por_Pagar_BL

    Public Shared Function Listar_Egresos_Rendir(ByVal Fecha_Inicio As Date, ByVal Fecha_Fin As Date, ByVal Filtro As String) As DataTable
        Return TelviZo.DataAccess.Con_Cuenta_Por_Pagar_DAO.Listar_Egresos_Rendir(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function
    Public Shared Function Listar_Partidas_Gasto(ByVal IdProyecto As Integer) As DataTable
        Return TelviZo.DataAccess.Con_Cuenta_Por_Pagar_DAO.Listar_Partidas_Gasto(IdProyecto)
    End Function

End Class
