' Stand-in for the data tier: SRI_Concepto_Retencion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SRI_Concepto_Retencion_DAO

    Public Shared Function Actualiza(BE As SRI_Concepto_Retencion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Concepto_Retencion As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Concepto_Retencion)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As SRI_Concepto_Retencion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Concepto_Retencion As String) As SRI_Concepto_Retencion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Concepto_Retencion)
    End Function
End Class
