''' <summary>
''' Busqueda_BL.Buscar returns this property bag, and the example reads its Valor and ValorCodigo
''' properties.
''' </summary>
Public Class Busqueda_BE
    Public Property Tabla As String
    Public Property Valor As String
    Public Property Condicion As String
    Public Property TipoCodigoInteger As Boolean
    Public Property Encontrado As Boolean
    Public Property ValorCodigo As String
End Class
