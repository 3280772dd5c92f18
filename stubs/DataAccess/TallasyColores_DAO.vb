' Stand-in for the data tier: TallasyColores_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class TallasyColores_DAO

    Public Shared Function Actualizar(BE As List(Of TallasyColores_BE), idod As Integer, Filas_Tallas As DataRow(), Filas_Colores As DataRow()) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, idod, Filas_Tallas, Filas_Colores)
    End Function

    Public Shared Function Lista_Todos_Colores(IdOd As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOd)
    End Function

    Public Shared Function Lista_Todos_Tallas(IdOd As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOd)
    End Function

    Public Shared Function Lista_Todos_Talla_Color(IdOd As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdOd)
    End Function
End Class
