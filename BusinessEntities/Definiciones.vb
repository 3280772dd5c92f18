''' <summary>
''' Nests option enums whose members take Visual Basic's default values, counting up from zero.
''' </summary>
Public Class Definiciones

    ''' <summary>
    ''' The example passes Producto as the first argument of Busqueda_BL.Buscar.
    ''' </summary>
    Public Enum eBusqueda
        Producto
        Persona
    End Enum

    Public Enum eModulo
        Comercial
    End Enum

    Public Enum ePrograma
        Ventas
    End Enum

    Public Enum eTipoAcceso
        Lectura
    End Enum

    Public Enum eTipoBusqueda
        Inicio
        Contenido
        Fonetica
    End Enum

    Public Enum eTipoConsulta
        Todos
    End Enum

    Public Enum eTipoImagen
        Producto
    End Enum
End Class
