' Forwards chart-of-accounts work to Plan_Contable_DAO. It covers accounts keyed by account string
' and plan id, and also annex types and the annexes listed per IdTipoAnexo. Each method returns
' the DAO result as is. Steps such as calling Contar_Registro before Nuevo, or listing annexes for
' a type taken from Listar_Tipo_Anexo, are the caller's to sequence.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Plan_Contable_BL
    Public Shared Function Listar_Todos(ByVal IdPlanContable As Integer, ByVal Anio As Integer, ByVal filtro As String) As DataTable
        Listar_Todos = Plan_Contable_DAO.Listar_Todos(IdPlanContable, Anio, filtro)
    End Function

    Public Shared Function Listar_Tipo_Anexo() As DataTable
        Listar_Tipo_Anexo = Plan_Contable_DAO.Listar_Tipo_Anexo()
    End Function

    Public Shared Function Listar_Anexo(ByVal IdTipoAnexo As Integer) As DataTable
        Listar_Anexo = Plan_Contable_DAO.Listar_Anexo(IdTipoAnexo)
    End Function

    ''' <summary>
    ''' Cuenta and IdPlanContable together identify an account here, in Obtener and in Elimina.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Cuenta As String, ByVal IdPlanContable As Integer) As Integer
        Contar_Registro = Plan_Contable_DAO.Contar_Registro(Cuenta, IdPlanContable)
    End Function

    ''' <summary>
    ''' IdAuditoria_Cuenta_Padre travels beside the entity rather than inside it and is handed to
    ''' the DAO untouched.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Plan_Contable_BE, ByVal IdAuditoria_Cuenta_Padre As Integer) As Boolean
        Nuevo = Plan_Contable_DAO.Nuevo(BE, IdAuditoria_Cuenta_Padre)
    End Function

    Public Shared Function Nuevo_Tipo_Anexo(ByVal BE As Plan_Contable_BE.TipoAnexoBE) As Boolean
        Nuevo_Tipo_Anexo = Plan_Contable_DAO.Nuevo_Tipo_Anexo(BE)
    End Function

    Public Shared Function Nuevo_Anexo(ByVal BE As Plan_Contable_BE.AnexoBE) As Boolean
        Nuevo_Anexo = Plan_Contable_DAO.Nuevo_Anexo(BE)
    End Function

    Public Shared Function Obtener(ByVal Cuenta As String, ByVal IdPlanContable As Integer) As Plan_Contable_BE
        Obtener = Plan_Contable_DAO.Obtener(Cuenta, IdPlanContable)
    End Function

    Public Shared Function Obtener_Tipo_Anexo(ByVal IdTipoAnexo As Integer) As Plan_Contable_BE.TipoAnexoBE
        Obtener_Tipo_Anexo = Plan_Contable_DAO.Obtener_Tipo_Anexo(IdTipoAnexo)
    End Function

    Public Shared Function Obtener_Anexo(ByVal IdAnexo As Integer) As Plan_Contable_BE.AnexoBE
        Obtener_Anexo = Plan_Contable_DAO.Obtener_Anexo(IdAnexo)
    End Function

    ''' <summary>
    ''' Unlike the other account lookups, this one keys by Anio rather than IdPlanContable and
    ''' returns one String chosen by Filtro.
    ''' </summary>
    Public Shared Function Obtener_Variable(ByVal Cuenta As String, ByVal Anio As Integer, ByVal Filtro As String) As String
        Obtener_Variable = Plan_Contable_DAO.Obtener_Variable(Cuenta, Anio, Filtro)
    End Function

    Public Shared Function Actualiza(ByVal BE As Plan_Contable_BE) As Boolean
        Actualiza = Plan_Contable_DAO.Actualiza(BE)
    End Function

    Public Shared Function Actualiza_Tipo_Anexo(ByVal BE As Plan_Contable_BE.TipoAnexoBE) As Boolean
        Actualiza_Tipo_Anexo = Plan_Contable_DAO.Actualiza_Tipo_Anexo(BE)
    End Function

    Public Shared Function Actualiza_Anexo(ByVal BE As Plan_Contable_BE.AnexoBE) As Boolean
        Actualiza_Anexo = Plan_Contable_DAO.Actualiza_Anexo(BE)
    End Function

    Public Shared Function Elimina(ByVal Cuenta As String, ByVal IdPlanContable As Integer) As Boolean
        Elimina = Plan_Contable_DAO.Elimina(Cuenta, IdPlanContable)
    End Function

    ''' <summary>
    ''' No return type is declared, so callers receive Object.
    ''' </summary>
    Public Shared Function Lista_CB_Empresa_Anio()
        Lista_CB_Empresa_Anio = Plan_Contable_DAO.Lista_CB_Empresa_Anio()
    End Function
    ''' <summary>
    ''' Takes no arguments, so the plan id it returns depends only on what the DAO reads. It is
    ''' invoked without parentheses, which VB allows for a parameterless method.
    ''' </summary>
    Public Shared Function traerIDPlanContablePorEmpresaPorAnio() As Integer
        traerIDPlanContablePorEmpresaPorAnio = Plan_Contable_DAO.traerIDPlanContablePorEmpresaPorAnio
    End Function
    Public Shared Function traerCuentas(ByVal anio As Integer) As DataTable
        Return Plan_Contable_DAO.traerCuentas(anio)
    End Function
End Class
