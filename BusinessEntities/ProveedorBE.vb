''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class ProveedorBE
End Class
