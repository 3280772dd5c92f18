''' <summary>
''' Class with no members, so an instance carries no data beyond its type.
''' </summary>
Public Class Documento_Recepcion_BE
End Class
