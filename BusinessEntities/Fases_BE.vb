''' <summary>
''' Holds one nested class, and neither it nor the nested class declares members.
''' </summary>
Public Class Fases_BE

    Public Class Fases_Movimientos
    End Class
End Class
