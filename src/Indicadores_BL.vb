' Three shared indicator queries over a date range. Each forwards both DateTime bounds unchanged
' to the matching Indicadores_DAO function and returns its DataTable, so any time-of-day part in
' the bounds reaches the DAO as given.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Indicadores_BL
    Public Shared Function Indicador_Gerencial_Meta(Fecha_Inicio As DateTime, Fecha_Fin As DateTime) As DataTable
        Return Indicadores_DAO.Indicador_Gerencial_Meta(Fecha_Inicio, Fecha_Fin)
    End Function
    Public Shared Function Indicador_Gerencial_Transaccion(Fecha_Inicio As DateTime, Fecha_Fin As DateTime) As DataTable
        Return Indicadores_DAO.Indicador_Gerencial_Transaccion(Fecha_Inicio, Fecha_Fin)
    End Function
    Public Shared Function Indicador_Gerencial(Fecha_Inicio As DateTime, Fecha_Fin As DateTime) As DataTable
        Return Indicadores_DAO.Indicador_Gerencial(Fecha_Inicio, Fecha_Fin)
    End Function
End Class
