''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class LineaContable_BE
End Class
