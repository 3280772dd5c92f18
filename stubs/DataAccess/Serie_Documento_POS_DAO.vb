' Stand-in for the data tier: Serie_Documento_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Serie_Documento_POS_DAO

    Public Shared Function Contar_Registro(Codigo_Documento As String, Numero_Serie As Integer, Flag_SC As Boolean) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Numero_Serie, Flag_SC)
    End Function

    Public Shared Function Nuevo(BE As Serie_Documento_POS_BE, Flag_SC As Boolean) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC)
    End Function
End Class
