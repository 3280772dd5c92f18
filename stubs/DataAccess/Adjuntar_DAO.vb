' Stand-in for the data tier: Adjuntar_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Adjuntar_DAO

    Public Shared Function Listar_Todos_Detalles(IdAdjuntar As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAdjuntar)
    End Function

    Public Shared Function Obtener(IdAdjuntar As Integer) As Adjuntar_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAdjuntar)
    End Function
End Class
