''' <summary>
''' Contains only two nested classes, and none of the three declares members.
''' </summary>
Public Class Producto_BE

    Public Class CompraBE
    End Class

    Public Class FichaTecnicaBE
    End Class
End Class
