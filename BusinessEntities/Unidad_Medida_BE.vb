''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class Unidad_Medida_BE
End Class
