''' <summary>
''' Holds one nested class, and neither it nor the nested class declares members.
''' </summary>
Public Class RabbitMQ_BE

    Public Class DetalleColaBE
    End Class
End Class
