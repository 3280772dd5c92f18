''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class Cierre_Diario_Pos_BE
End Class
