''' <summary>
''' A plain record holding two Decimal amounts, a Date, an Integer id and a currency code string.
''' </summary>
Public Class ReposicionesLocalCuota_BE
    Public Property Contribucion As Decimal
    Public Property Fecha As Date
    Public Property IdLocal As Integer
    Public Property Importe As Decimal
    Public Property Codigo_Moneda As String
End Class
