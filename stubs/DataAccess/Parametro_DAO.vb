' Stand-in for the data tier: Parametro_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Parametro_DAO

    Public Shared Function Lista_CB_Tasa_IGV() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener_Variable(Anio As Integer, Mes As Integer, Filtro As String) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Filtro)
    End Function

    Public Shared Function parametrosPorEmpresa() As Hashtable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerPercepciones(mes As Integer, anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), mes, anio)
    End Function
End Class
