''' <summary>
''' Class with no members, so an instance carries no data beyond its type.
''' </summary>
Public Class Adjuntar_BE
End Class
