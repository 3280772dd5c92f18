' Stand-in for the data tier: Cuenta_Automatica_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Cuenta_Automatica_DAO

    Public Shared Function Actualiza_Detalles(BE As Cuenta_Automatica_BE.DetalleBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Cuenta_Automatica_1() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_10() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_11() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_12() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_13() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_14() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_15() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_16() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_17() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_18() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_19() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_2() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_20() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_21() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_22() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_23() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_24() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_25() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_26() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_27() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_28() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_3() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_4() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_5() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_6() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_7() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_8() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Cuenta_Automatica_9() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(IdPlanContable As Integer, Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPlanContable, Anio)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener_Detalles(IdCuentaAuto As Integer, Cuenta As String, IdPlancontable As Integer) As Cuenta_Automatica_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdCuentaAuto, Cuenta, IdPlancontable)
    End Function
End Class
