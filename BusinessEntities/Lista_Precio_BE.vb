''' <summary>
''' Declares a class with no fields, properties or methods of its own.
''' </summary>
Public Class Lista_Precio_BE
End Class
