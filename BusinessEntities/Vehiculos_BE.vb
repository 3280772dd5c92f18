''' <summary>
''' Contains only three nested classes, and none of the four declares members.
''' </summary>
Public Class Vehiculos_BE

    Public Class MarcasBE
    End Class

    Public Class ModelosBE
    End Class

    Public Class TipoBE
    End Class
End Class
