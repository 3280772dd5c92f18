''' <summary>
''' Declares a class with no fields, properties or methods of its own.
''' </summary>
Public Class Compensacion_BE
End Class
