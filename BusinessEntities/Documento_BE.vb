''' <summary>
''' Holds one nested class, and neither it nor the nested class declares members.
''' </summary>
Public Class Documento_BE

    Public Class MotivosBE
    End Class
End Class
