''' <summary>
''' Hands two processes to Pro_Contabilidad_DAO: Mayorizar passes the caller's TB_Libro DataTable
''' with year, month and Codigo_Libro and reports a Boolean, while Exportar_Cars returns a DataTable
''' for one year.
''' </summary>
Public Class Pro_Contabilidad_BL

    Public Shared Function Mayorizar(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Libro As String, ByVal TB_Libro As DataTable) As Boolean
        Return TelviZo.DataAccess.Pro_Contabilidad_DAO.Mayorizar(Anio, Mes, Codigo_Libro, TB_Libro)
    End Function
    Public Shared Function Exportar_Cars(ByVal Anio As Integer) As DataTable
        Return TelviZo.DataAccess.Pro_Contabilidad_DAO.Exportar_Cars(Anio)
    End Function

End Class
