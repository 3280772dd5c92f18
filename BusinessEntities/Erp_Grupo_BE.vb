''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class Erp_Grupo_BE
End Class
