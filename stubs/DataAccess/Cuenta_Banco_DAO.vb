' Stand-in for the data tier: Cuenta_Banco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Cuenta_Banco_DAO

    Public Shared Function Actualiza(BE As Cuenta_Banco_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Detalles(BE As Cuenta_Banco_BE.DetalleBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro_Detalles(Anio As Integer, Cuenta As String, Flag_Validar As Boolean) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Cuenta, Flag_Validar)
    End Function

    Public Shared Function ListarCuentaBanco() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarCuentaBanco(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ListarCuentaBancoSucursal(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(Filtro As String, IdPlanContable As Integer, Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro, IdPlanContable, Anio)
    End Function

    Public Shared Function Lista_CB(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As Cuenta_Banco_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String) As Cuenta_Banco_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco)
    End Function

    Public Shared Function Obtener_Detalles(Codigo_Banco As String, Cuenta_Banco As String, IdPlancontable As Integer) As Cuenta_Banco_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, IdPlancontable)
    End Function

    Public Shared Function Obtener_Detalles(Codigo_Banco As String, Cuenta_Banco As String, Cuenta As String, IdPlancontable As Integer) As Cuenta_Banco_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Cuenta, IdPlancontable)
    End Function
End Class
