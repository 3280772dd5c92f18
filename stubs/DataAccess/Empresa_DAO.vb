' Stand-in for the data tier: Empresa_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Empresa_DAO

    Public Shared Function Actualiza(BE As Empresa_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Empresa_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(IdEmpresa As Integer, flag_logo As Boolean) As Empresa_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdEmpresa, flag_logo)
    End Function

    Public Shared Function Obtener(IdEmpresa As Integer, flag_logo As Boolean, flag_certificado_pfx As Boolean) As Empresa_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdEmpresa, flag_logo, flag_certificado_pfx)
    End Function

    Public Shared Function Obtener_Variable(Filtro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function
End Class
