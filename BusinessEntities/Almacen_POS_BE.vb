''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class Almacen_POS_BE
End Class
