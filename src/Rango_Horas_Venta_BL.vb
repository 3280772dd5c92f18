' Forwards sale-hour range records to Rango_Horas_Venta_DAO, where Obetener and Elimina address a
' record by its Integer Rango.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Rango_Horas_Venta_BL

    ''' <summary>
    ''' Obetener is spelled as it stands in the DAO, and the entity it returns is the DAO's own
    ''' result.
    ''' </summary>
    Public Shared Function Obetener(ByVal Rango As Integer) As Rango_Horas_Venta_BE
        Return Rango_Horas_Venta_DAO.Obetener(Rango)
    End Function

    Public Shared Function Actualiza(ByVal BE As Rango_Horas_Venta_BE) As Boolean
        Return Rango_Horas_Venta_DAO.Actualiza(BE)
    End Function

    Public Shared Function Nuevo(ByVal BE As Rango_Horas_Venta_BE) As Boolean
        Return Rango_Horas_Venta_DAO.Nuevo(BE)
    End Function

    Public Shared Function Elimina(ByVal Rango As Integer) As Boolean
        Return Rango_Horas_Venta_DAO.Elimina(Rango)
    End Function

    Public Shared Function ListarTodos() As DataTable
        Return Rango_Horas_Venta_DAO.ListarTodos()
    End Function

End Class
