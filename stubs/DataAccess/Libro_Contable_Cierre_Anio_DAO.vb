' Stand-in for the data tier: Libro_Contable_Cierre_Anio_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Libro_Contable_Cierre_Anio_DAO

    Public Shared Function Actualiza(BE As Libro_Contable_Cierre_Anio_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Libro As String, Anio As Integer, Mes As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Libro, Anio, Mes)
    End Function

    Public Shared Function Listar_Todos(Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio)
    End Function

    Public Shared Function Nuevo(BE As Libro_Contable_Cierre_Anio_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener_Periodo_Cerrado(Anio As Integer, Mes As Integer, Codigo_Libro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Libro)
    End Function
End Class
