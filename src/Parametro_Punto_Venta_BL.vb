Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Parametro_Punto_Venta_BL

    ''' <summary>
    ''' Flag_SC is forwarded unchanged.
    ''' </summary>
    Public Shared Function Obtener(Flag_SC As Boolean) As Parametro_Punto_Venta_BE
        Return Parametro_Punto_Venta_DAO.Obtener(Flag_SC)
    End Function

    ''' <summary>
    ''' Passes the parameter entity and a Sede_Central_BE together in one DAO call.
    ''' </summary>
    Public Shared Function Actualiza(BE As Parametro_Punto_Venta_BE, BE_Sede As Sede_Central_BE) As Boolean
        Return Parametro_Punto_Venta_DAO.Actualiza(BE, BE_Sede)
    End Function
End Class
