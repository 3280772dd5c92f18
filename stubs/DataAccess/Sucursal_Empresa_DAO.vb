' Stand-in for the data tier: Sucursal_Empresa_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Sucursal_Empresa_DAO

    Public Shared Function Lista_CB(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Obtener(Codigo_Sucursal As Integer, Flag_SC As Boolean) As Sucursal_Empresa_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Sucursal, Flag_SC)
    End Function
End Class
