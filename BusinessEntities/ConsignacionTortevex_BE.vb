''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class ConsignacionTortevex_BE
End Class
