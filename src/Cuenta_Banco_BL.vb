' Wraps Cuenta_Banco_DAO for bank accounts and their per-plan detail records, with static
' forwarders that count, list, create, fetch and update accounts and details. Each method passes
' its arguments straight to the DAO and returns its result unchanged. Checks such as counting
' existing detail rows before inserting must therefore be done by the caller.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Cuenta_Banco_BL
    ''' <summary>
    ''' Flag_Validar is forwarded untouched, and its effect on the count is defined in the DAO.
    ''' </summary>
    Public Shared Function Contar_Registro_Detalles(ByVal Anio As Integer, ByVal Cuenta As String, ByVal Flag_Validar As Boolean) As Integer
        Contar_Registro_Detalles = Cuenta_Banco_DAO.Contar_Registro_Detalles(Anio, Cuenta, Flag_Validar)
    End Function


    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Listar_Todos = Cuenta_Banco_DAO.Listar_Todos(Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal Filtro As String, ByVal IdPlanContable As Integer, ByVal Anio As Integer) As DataTable
        Listar_Todos_Detalles = Cuenta_Banco_DAO.Listar_Todos_Detalles(Filtro, IdPlanContable, Anio)
    End Function

    Public Shared Function Nuevo(ByVal BE As Cuenta_Banco_BE) As Boolean
        Nuevo = Cuenta_Banco_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String) As Cuenta_Banco_BE
        Obtener = Cuenta_Banco_DAO.Obtener(Codigo_Banco, Cuenta_Banco)
    End Function

    ''' <summary>
    ''' Two overloads exist. This one identifies the detail by bank code, bank account and plan id,
    ''' and the next adds a Cuenta string. The compiler picks between them by argument count.
    ''' </summary>
    Public Shared Function Obtener_Detalles(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal IdPlancontable As Integer) As Cuenta_Banco_BE.DetalleBE
        Obtener_Detalles = Cuenta_Banco_DAO.Obtener_Detalles(Codigo_Banco, Cuenta_Banco, IdPlancontable)
    End Function

    Public Shared Function Obtener_Detalles(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Cuenta As String, ByVal IdPlancontable As Integer) As Cuenta_Banco_BE.DetalleBE
        Obtener_Detalles = Cuenta_Banco_DAO.Obtener_Detalles(Codigo_Banco, Cuenta_Banco, Cuenta, IdPlancontable)
    End Function

    Public Shared Function Actualiza(ByVal BE As Cuenta_Banco_BE) As Boolean
        Actualiza = Cuenta_Banco_DAO.Actualiza(BE)
    End Function

    Public Shared Function Actualiza_Detalles(ByVal BE As Cuenta_Banco_BE.DetalleBE) As Boolean
        Actualiza_Detalles = Cuenta_Banco_DAO.Actualiza_Detalles(BE)
    End Function

    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Lista_CB = Cuenta_Banco_DAO.Lista_CB(Filtro)
    End Function

    ''' <summary>
    ''' The parameterless ListarCuentaBanco and the overload taking filtro call different DAO
    ''' overloads. Omitting the filter selects a separate DAO method rather than a default argument.
    ''' </summary>
    Public Shared Function ListarCuentaBanco() As DataTable
        Return Cuenta_Banco_DAO.ListarCuentaBanco
    End Function

    Public Shared Function ListarCuentaBancoSucursal(ByVal filtro As String) As DataTable
        Return Cuenta_Banco_DAO.ListarCuentaBancoSucursal(filtro)
    End Function

    Public Shared Function ListarCuentaBanco(ByVal filtro As String) As DataTable
        Return Cuenta_Banco_DAO.ListarCuentaBanco(filtro)
    End Function
End Class
