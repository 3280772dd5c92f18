' Stand-in for the data tier: Movimiento_Almacen_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Movimiento_Almacen_POS_DAO

    Public Shared Function Actualiza(BE As Movimiento_Almacen_POS_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Tipo_Movimiento_Almacen As String, Flag_Ninguno As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Movimiento_Almacen, Flag_Ninguno)
    End Function

    Public Shared Function Nuevo(BE As Movimiento_Almacen_POS_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Movimiento As String) As Movimiento_Almacen_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Movimiento)
    End Function
End Class
