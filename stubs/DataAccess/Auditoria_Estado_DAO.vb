' Stand-in for the data tier: Auditoria_Estado_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Auditoria_Estado_DAO

    Public Shared Function Auditoria_Estados_1() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_10() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_11() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_12() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_13() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_14() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_15() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_16() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_17() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_18() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_19() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_2() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_20() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_21() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_22() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_23() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_24() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_25() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_26() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_27() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_28() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_3() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_4() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_5() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_6() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_7() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_8() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Auditoria_Estados_9() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function
End Class
