''' <summary>
''' Class with no members, so an instance carries no data beyond its type.
''' </summary>
Public Class TicketRecaudacion_BE
End Class
