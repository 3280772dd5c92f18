' Stand-in for the data tier: Unidad_Medida_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Unidad_Medida_DAO

    Public Shared Function Actualiza(BE As Unidad_Medida_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ContarRegistro(Codigo_UniMed As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_UniMed)
    End Function

    Public Shared Function ListaCB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaDetalles(Codigo_UniMed As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_UniMed)
    End Function

    Public Shared Function ListaDetalles_SedeCentral(Codigo_UniMed As String, Con As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_UniMed, Con)
    End Function

    Public Shared Function ListarTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Unidad_Medida_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_SC(BE As Unidad_Medida_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obetener(Codigo_UniMed As String) As Unidad_Medida_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_UniMed)
    End Function

    Public Shared Function Obetener_SedeCentral(Codigo_UniMed As String, Con As String) As Unidad_Medida_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_UniMed, Con)
    End Function
End Class
