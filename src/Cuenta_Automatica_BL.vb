' Exposes shared entry points over Cuenta_Automatica_DAO for automatic-account detail rows. They
' list the rows for a plan and year, fetch one detail, save it, fill a list, and run twenty-eight
' numbered parameterless operations. Each method hands its arguments unchanged to the same-named
' DAO method and returns that result, so no validation, caching or transaction handling happens at
' this layer. Any failure surfaces from the DAO. Nothing here orders the calls, so a caller that
' needs Obtener_Detalles before Actualiza_Detalles must keep that order itself.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

''' <summary>
''' The class holds no fields and every member is Shared, so calls from different places share no
''' state kept in this class.
''' </summary>
Public Class Cuenta_Automatica_BL
    ''' <summary>
    ''' IdPlanContable and Anio are passed together to pick the rows. This layer neither checks that
    ''' they belong together nor treats an empty table specially.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdPlanContable As Integer, ByVal Anio As Integer) As DataTable
        Listar_Todos_Detalles = Cuenta_Automatica_DAO.Listar_Todos_Detalles(IdPlanContable, Anio)
    End Function

    ''' <summary>
    ''' One detail is identified by the automatic-account id, the account string and the plan id
    ''' together. Whether a missing row gives Nothing or an empty object is decided by the DAO.
    ''' </summary>
    Public Shared Function Obtener_Detalles(ByVal IdCuentaAuto As Integer, ByVal Cuenta As String, ByVal IdPlancontable As Integer) As Cuenta_Automatica_BE.DetalleBE
        Obtener_Detalles = Cuenta_Automatica_DAO.Obtener_Detalles(IdCuentaAuto, Cuenta, IdPlancontable)
    End Function

    ''' <summary>
    ''' Pass a DetalleBE obtained from Obtener_Detalles or built by the caller. The returned Boolean
    ''' is the only success signal this layer gives.
    ''' </summary>
    Public Shared Function Actualiza_Detalles(ByVal BE As Cuenta_Automatica_BE.DetalleBE) As Boolean
        Actualiza_Detalles = Cuenta_Automatica_DAO.Actualiza_Detalles(BE)
    End Function
    ''' <summary>
    ''' No return type is declared, so the result is typed Object and callers must cast it to
    ''' whatever the DAO produced.
    ''' </summary>
    Public Shared Function Lista_CB()
        Lista_CB = Cuenta_Automatica_DAO.Lista_CB()
    End Function

    ''' <summary>
    ''' Cuenta_Automatica_1 through Cuenta_Automatica_28 take no arguments, and each forwards to the
    ''' DAO method with the same number, returning its Boolean. Every input those operations use
    ''' comes from the DAO side. None of them calls another, so running several in sequence is the
    ''' caller's job.
    ''' </summary>
    Public Shared Function Cuenta_Automatica_1() As Boolean
        Cuenta_Automatica_1 = Cuenta_Automatica_DAO.Cuenta_Automatica_1()
    End Function
    Public Shared Function Cuenta_Automatica_2() As Boolean
        Cuenta_Automatica_2 = Cuenta_Automatica_DAO.Cuenta_Automatica_2()
    End Function

    Public Shared Function Cuenta_Automatica_3() As Boolean
        Cuenta_Automatica_3 = Cuenta_Automatica_DAO.Cuenta_Automatica_3()
    End Function
    Public Shared Function Cuenta_Automatica_4() As Boolean
        Cuenta_Automatica_4 = Cuenta_Automatica_DAO.Cuenta_Automatica_4()
    End Function
    Public Shared Function Cuenta_Automatica_5() As Boolean
        Cuenta_Automatica_5 = Cuenta_Automatica_DAO.Cuenta_Automatica_5()
    End Function
    Public Shared Function Cuenta_Automatica_6() As Boolean
        Cuenta_Automatica_6 = Cuenta_Automatica_DAO.Cuenta_Automatica_6()
    End Function
    Public Shared Function Cuenta_Automatica_7() As Boolean
        Cuenta_Automatica_7 = Cuenta_Automatica_DAO.Cuenta_Automatica_7()
    End Function
    Public Shared Function Cuenta_Automatica_8() As Boolean
        Cuenta_Automatica_8 = Cuenta_Automatica_DAO.Cuenta_Automatica_8()
    End Function
    Public Shared Function Cuenta_Automatica_9() As Boolean
        Cuenta_Automatica_9 = Cuenta_Automatica_DAO.Cuenta_Automatica_9()
    End Function
    Public Shared Function Cuenta_Automatica_10() As Boolean
        Cuenta_Automatica_10 = Cuenta_Automatica_DAO.Cuenta_Automatica_10()
    End Function
    Public Shared Function Cuenta_Automatica_11() As Boolean
        Cuenta_Automatica_11 = Cuenta_Automatica_DAO.Cuenta_Automatica_11()
    End Function
    Public Shared Function Cuenta_Automatica_12() As Boolean
        Cuenta_Automatica_12 = Cuenta_Automatica_DAO.Cuenta_Automatica_12()
    End Function
    Public Shared Function Cuenta_Automatica_13() As Boolean
        Cuenta_Automatica_13 = Cuenta_Automatica_DAO.Cuenta_Automatica_13()
    End Function
    Public Shared Function Cuenta_Automatica_14() As Boolean
        Cuenta_Automatica_14 = Cuenta_Automatica_DAO.Cuenta_Automatica_14()
    End Function
    Public Shared Function Cuenta_Automatica_15() As Boolean
        Cuenta_Automatica_15 = Cuenta_Automatica_DAO.Cuenta_Automatica_15()
    End Function
    Public Shared Function Cuenta_Automatica_16() As Boolean
        Cuenta_Automatica_16 = Cuenta_Automatica_DAO.Cuenta_Automatica_16()
    End Function
    Public Shared Function Cuenta_Automatica_17() As Boolean
        Cuenta_Automatica_17 = Cuenta_Automatica_DAO.Cuenta_Automatica_17()
    End Function
    Public Shared Function Cuenta_Automatica_18() As Boolean
        Cuenta_Automatica_18 = Cuenta_Automatica_DAO.Cuenta_Automatica_18()
    End Function
    Public Shared Function Cuenta_Automatica_19() As Boolean
        Cuenta_Automatica_19 = Cuenta_Automatica_DAO.Cuenta_Automatica_19()
    End Function
    Public Shared Function Cuenta_Automatica_20() As Boolean
        Cuenta_Automatica_20 = Cuenta_Automatica_DAO.Cuenta_Automatica_20()
    End Function
    Public Shared Function Cuenta_Automatica_21() As Boolean
        Cuenta_Automatica_21 = Cuenta_Automatica_DAO.Cuenta_Automatica_21()
    End Function
    Public Shared Function Cuenta_Automatica_22() As Boolean
        Cuenta_Automatica_22 = Cuenta_Automatica_DAO.Cuenta_Automatica_22()
    End Function
    Public Shared Function Cuenta_Automatica_23() As Boolean
        Cuenta_Automatica_23 = Cuenta_Automatica_DAO.Cuenta_Automatica_23()
    End Function
    Public Shared Function Cuenta_Automatica_24() As Boolean
        Cuenta_Automatica_24 = Cuenta_Automatica_DAO.Cuenta_Automatica_24()
    End Function
    Public Shared Function Cuenta_Automatica_25() As Boolean
        Cuenta_Automatica_25 = Cuenta_Automatica_DAO.Cuenta_Automatica_25()
    End Function
    Public Shared Function Cuenta_Automatica_26() As Boolean
        Cuenta_Automatica_26 = Cuenta_Automatica_DAO.Cuenta_Automatica_26()
    End Function
    Public Shared Function Cuenta_Automatica_27() As Boolean
        Cuenta_Automatica_27 = Cuenta_Automatica_DAO.Cuenta_Automatica_27()
    End Function
    Public Shared Function Cuenta_Automatica_28() As Boolean
        ' This is the highest numbered operation. A new number needs both a forwarder here and a
        ' DAO method with the matching name.
        Cuenta_Automatica_28 = Cuenta_Automatica_DAO.Cuenta_Automatica_28()
    End Function
End Class
