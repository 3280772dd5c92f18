' Stand-in for the data tier: Pro_Contabilidad_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Pro_Contabilidad_DAO

    Public Shared Function Exportar_Cars(Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio)
    End Function

    Public Shared Function Mayorizar(Anio As Integer, Mes As Integer, Codigo_Libro As String, TB_Libro As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Libro, TB_Libro)
    End Function
End Class
