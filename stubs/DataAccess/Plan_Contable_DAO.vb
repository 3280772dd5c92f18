' Stand-in for the data tier: Plan_Contable_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Plan_Contable_DAO

    Public Shared Function Actualiza(BE As Plan_Contable_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Anexo(BE As Plan_Contable_BE.AnexoBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Tipo_Anexo(BE As Plan_Contable_BE.TipoAnexoBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Cuenta As String, IdPlanContable As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Cuenta, IdPlanContable)
    End Function

    Public Shared Function Elimina(Cuenta As String, IdPlanContable As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Cuenta, IdPlanContable)
    End Function

    Public Shared Function Listar_Anexo(IdTipoAnexo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTipoAnexo)
    End Function

    Public Shared Function Listar_Tipo_Anexo() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos(IdPlanContable As Integer, Anio As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPlanContable, Anio, filtro)
    End Function

    Public Shared Function Lista_CB_Empresa_Anio() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Plan_Contable_BE, IdAuditoria_Cuenta_Padre As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, IdAuditoria_Cuenta_Padre)
    End Function

    Public Shared Function Nuevo_Anexo(BE As Plan_Contable_BE.AnexoBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Tipo_Anexo(BE As Plan_Contable_BE.TipoAnexoBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Cuenta As String, IdPlanContable As Integer) As Plan_Contable_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Cuenta, IdPlanContable)
    End Function

    Public Shared Function Obtener_Anexo(IdAnexo As Integer) As Plan_Contable_BE.AnexoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdAnexo)
    End Function

    Public Shared Function Obtener_Tipo_Anexo(IdTipoAnexo As Integer) As Plan_Contable_BE.TipoAnexoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTipoAnexo)
    End Function

    Public Shared Function Obtener_Variable(Cuenta As String, Anio As Integer, Filtro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Cuenta, Anio, Filtro)
    End Function

    Public Shared Function traerCuentas(anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio)
    End Function

    Public Shared Function traerIDPlanContablePorEmpresaPorAnio() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
