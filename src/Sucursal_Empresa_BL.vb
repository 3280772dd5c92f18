Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Sucursal_Empresa_BL

    ''' <summary>
    ''' Codigo_Sucursal and Flag_SC go to the DAO unchanged.
    ''' </summary>
    Public Shared Function Obtener(Codigo_Sucursal As Integer, Flag_SC As Boolean) As Sucursal_Empresa_BE
        Return Sucursal_Empresa_DAO.Obtener(Codigo_Sucursal, Flag_SC)
    End Function

    ''' <summary>
    ''' Has no As clause, so the DAO's result comes back as Object.
    ''' </summary>
    Public Shared Function Lista_CB(Flag_SC As Boolean)
        Return Sucursal_Empresa_DAO.Lista_CB(Flag_SC)
    End Function
End Class
