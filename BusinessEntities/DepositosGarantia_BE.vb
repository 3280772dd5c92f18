''' <summary>
''' Member-less class: any instance holds no state and defines no behavior.
''' </summary>
Public Class DepositosGarantia_BE
End Class
