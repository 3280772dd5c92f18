' Stand-in for the data tier: CuentaBanco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class CuentaBanco_DAO

    Public Shared Function Actualiza(BE As Cuenta_Banco_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Lista_CB(Flag_Todos As Boolean, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Todos, Filtro)
    End Function

    Public Shared Function Lista_CB2(Flag_Todos As Boolean, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Todos, Filtro)
    End Function

    Public Shared Function Lista_CB_BandejaCierre(Flag_Todos As Boolean, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Todos, Filtro)
    End Function

    Public Shared Function Nuevo(BE As Cuenta_Banco_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Cuenta_Banco As String) As Cuenta_Banco_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Cuenta_Banco)
    End Function

    Public Shared Function series(codigo_documento As String, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento, Filtro)
    End Function
End Class
