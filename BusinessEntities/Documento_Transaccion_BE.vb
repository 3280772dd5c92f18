''' <summary>
''' Holds one nested class, and neither it nor the nested class declares members.
''' </summary>
Public Class Documento_Transaccion_BE

    Public Class MovimientoBE
    End Class
End Class
