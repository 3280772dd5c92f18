''' <summary>
''' Declares a class with no fields, properties or methods of its own.
''' </summary>
Public Class Documento_Caja_BE
End Class
