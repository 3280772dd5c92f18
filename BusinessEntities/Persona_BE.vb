''' <summary>
''' Contains only three nested classes, and none of the four declares members.
''' </summary>
Public Class Persona_BE

    Public Class ClienteCanalVenta
    End Class

    Public Class personas_horarios
    End Class

    Public Class TrabajadorBE
    End Class
End Class
