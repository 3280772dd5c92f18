''' <summary>
''' Declares a class with no fields, properties or methods of its own.
''' </summary>
Public Class Despachos_BE
End Class
