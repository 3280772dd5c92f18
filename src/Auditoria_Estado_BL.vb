' Exposes 28 parameterless Shared checks, numbered 1 to 28, each returning the Boolean from the
' same-numbered method on Auditoria_Estado_DAO. Nothing is computed or validated here, so what
' each number tests and what True means are defined only in the DAO. The wrapper imposes no order
' among the checks, and any exception raised by the DAO reaches the caller directly.
Imports TelviZo.DataAccess

Public Class Auditoria_Estado_BL



    ''' <summary>
    ''' Numbering is one-to-one: wrapper N calls DAO method N, so renumbering or inserting a check
    ''' means changing both classes together to keep the pairing. With no arguments passed, the DAO
    ''' alone decides which records a check looks at, and callers cannot narrow it from here.
    ''' </summary>
    Public Shared Function Auditoria_Estados_1() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_1()
    End Function
    Public Shared Function Auditoria_Estados_2() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_2()
    End Function
    Public Shared Function Auditoria_Estados_3() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_3()
    End Function
    Public Shared Function Auditoria_Estados_4() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_4()
    End Function
    Public Shared Function Auditoria_Estados_5() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_5()
    End Function
    Public Shared Function Auditoria_Estados_6() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_6()
    End Function
    Public Shared Function Auditoria_Estados_7() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_7()
    End Function
    Public Shared Function Auditoria_Estados_8() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_8()
    End Function
    Public Shared Function Auditoria_Estados_9() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_9()
    End Function
    Public Shared Function Auditoria_Estados_10() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_10()
    End Function
    Public Shared Function Auditoria_Estados_11() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_11()
    End Function
    Public Shared Function Auditoria_Estados_12() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_12()
    End Function
    ''' <summary>
    ''' Calling any check twice runs the DAO method twice, because no earlier result is kept in this
    ''' class.
    ''' </summary>
    Public Shared Function Auditoria_Estados_13() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_13()
    End Function
    Public Shared Function Auditoria_Estados_14() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_14()
    End Function
    Public Shared Function Auditoria_Estados_15() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_15()
    End Function
    Public Shared Function Auditoria_Estados_16() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_16()
    End Function
    Public Shared Function Auditoria_Estados_17() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_17()
    End Function
    Public Shared Function Auditoria_Estados_18() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_18()
    End Function
    Public Shared Function Auditoria_Estados_19() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_19()
    End Function
    Public Shared Function Auditoria_Estados_20() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_20()
    End Function
    Public Shared Function Auditoria_Estados_21() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_21()
    End Function
    Public Shared Function Auditoria_Estados_22() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_22()
    End Function
    Public Shared Function Auditoria_Estados_23() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_23()
    End Function
    Public Shared Function Auditoria_Estados_24() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_24()
    End Function
    Public Shared Function Auditoria_Estados_25() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_25()
    End Function
    Public Shared Function Auditoria_Estados_26() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_26()
    End Function
    Public Shared Function Auditoria_Estados_27() As Boolean
        Return Auditoria_Estado_DAO.Auditoria_Estados_27()
    End Function
    Public Shared Function Auditoria_Estados_28() As Boolean
        ' The highest numbered check; adding a 29th needs a matching Auditoria_Estados_29 on
        ' Auditoria_Estado_DAO, since each wrapper is bound to its DAO method by name at compile
        ' time.
        Return Auditoria_Estado_DAO.Auditoria_Estados_28()
    End Function

End Class
