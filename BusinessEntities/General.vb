''' <summary>
''' Nests two enums, each with a single member whose value is zero.
''' </summary>
Public Class General

    Public Enum eBusqueda_Nuevo
        Producto
    End Enum

    Public Enum eCredencial
        Ninguna
    End Enum
End Class
