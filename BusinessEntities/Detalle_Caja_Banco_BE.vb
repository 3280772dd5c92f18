''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class Detalle_Caja_Banco_BE
End Class
