' Stand-in for the data tier: Almacen_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Almacen_POS_DAO

    Public Shared Function Actualiza(BE As Almacen_POS_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Flag_SC As Boolean, Flag_Todos As Boolean, Flag_Ninguno As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC, Flag_Todos, Flag_Ninguno)
    End Function

    Public Shared Function Nuevo(BE As Almacen_POS_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Almacen As String) As Almacen_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen)
    End Function
End Class
