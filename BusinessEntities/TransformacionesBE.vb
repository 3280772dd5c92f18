''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class TransformacionesBE
End Class
