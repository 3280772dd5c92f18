' Stand-in for the data tier: Colecciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Colecciones_DAO

    Public Shared Function Actualiza(BE As Colecciones_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(coleccion As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), coleccion)
    End Function

    Public Shared Function Listar_Todos(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Colecciones_BE, Cod_Def As Boolean) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(idcoleccion As Integer, Flag_SC As Boolean) As Colecciones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcoleccion, Flag_SC)
    End Function
End Class
