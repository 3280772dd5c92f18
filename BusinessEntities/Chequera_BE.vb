''' <summary>
''' Holds one nested class, and neither it nor the nested class declares members.
''' </summary>
Public Class Chequera_BE

    Public Class DetalleBE
    End Class
End Class
