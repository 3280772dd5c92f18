' Stand-in for the data tier: Auditores_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Auditores_DAO

    Public Shared Function Actualiza(BE As Auditores_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Auditor As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Auditor)
    End Function

    Public Shared Function Listar_Todos(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Auditores_BE, Cod_Def As Boolean) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Auditor As Integer, Flag_SC As Boolean) As Auditores_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Auditor, Flag_SC)
    End Function
End Class
