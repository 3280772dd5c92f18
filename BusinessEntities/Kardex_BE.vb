''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class Kardex_BE
End Class
