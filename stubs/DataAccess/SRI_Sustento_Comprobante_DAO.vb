' Stand-in for the data tier: SRI_Sustento_Comprobante_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SRI_Sustento_Comprobante_DAO

    Public Shared Function Actualiza(BE As SRI_Sustento_Comprobante_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As SRI_Sustento_Comprobante_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Sustento As String) As SRI_Sustento_Comprobante_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Sustento)
    End Function
End Class
