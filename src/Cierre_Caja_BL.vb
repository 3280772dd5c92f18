' Passes cash-closing inserts and the approval-flag lookup straight to the data-access layer,
' handing each call the caller's connection string Con unchanged and returning the layer's result
' as is.
Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio para cierre de caja
''' </summary>
Public Class Cierre_Caja_BL
    Public Shared Function Nuevo(BE As Cierre_Caja_BE, Con As String) As Integer
        Return TelviZo.DataAccess.Cierre_Caja_DAO.Nuevo(BE, Con)
    End Function

    Public Shared Function Existe_FlagAprobado(Codigo_Cierre_Caja As Integer, Con As String) As String
        Return TelviZo.DataAccess.Cierre_Caja_DAO.Existe_FlagAprobado(Codigo_Cierre_Caja, Con)
    End Function

    Public Shared Function NuevoDetalle(BE As Cierre_Caja_BE, Con As String) As Boolean
        Return TelviZo.DataAccess.Cierre_Caja_DAO.NuevoDetalle(BE, Con)
    End Function

End Class
