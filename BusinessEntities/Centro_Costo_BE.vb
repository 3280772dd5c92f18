''' <summary>
''' Holds one nested class, and neither it nor the nested class declares members.
''' </summary>
Public Class Centro_Costo_BE

    Public Class DetalleBE
    End Class
End Class
