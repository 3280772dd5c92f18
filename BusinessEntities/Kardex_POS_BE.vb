''' <summary>
''' Declares a class with no fields, properties or methods of its own.
''' </summary>
Public Class Kardex_POS_BE
End Class
