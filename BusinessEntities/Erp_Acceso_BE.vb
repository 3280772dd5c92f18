''' <summary>
''' Class with no members, so an instance carries no data beyond its type.
''' </summary>
Public Class Erp_Acceso_BE
End Class
