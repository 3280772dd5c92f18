''' <summary>
''' Declares a class with no fields, properties or methods of its own.
''' </summary>
Public Class Presupuesto_BE
End Class
