''' <summary>
''' Contains only two nested classes, and none of the three declares members.
''' </summary>
Public Class Compra_Proforma_BE

    Public Class CuadroComparatiuvoBE
    End Class

    Public Class ProveedorBE
    End Class
End Class
