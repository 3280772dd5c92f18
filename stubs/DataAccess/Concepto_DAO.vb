' Stand-in for the data tier: Concepto_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Concepto_DAO

    Public Shared Function Actualiza(BE As Concepto_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio)
    End Function

    Public Shared Function Nuevo(BE As Concepto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Detalles(BE As Concepto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Concepto As Integer) As Concepto_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Concepto)
    End Function

    Public Shared Function Obtener_Cuenta(Codigo_Concepto As Integer, Anio As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Concepto, Anio)
    End Function

    Public Shared Function Obtener_Variable(Codigo_Concepto As Integer, Filtro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Concepto, Filtro)
    End Function
End Class
