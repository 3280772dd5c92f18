' Unidad_Medida_BL forwards unit-of-measure operations to Unidad_Medida_DAO in two groups. One
' group holds the plain methods, such as Obetener, Nuevo and ListaDetalles. The other holds the
' _SedeCentral and _SC methods, two of which take a Con string that is passed through unchanged.
' No method here checks input or moves data between the two groups.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Unidad_Medida_BL

    Public Shared Function Obetener(ByVal Codigo_UniMed As String) As Unidad_Medida_BE

        Return Unidad_Medida_DAO.Obetener(Codigo_UniMed)

    End Function

    Public Shared Function Actualiza(ByVal BE As Unidad_Medida_BE) As Boolean

        Return Unidad_Medida_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' ContarRegistro takes only Codigo_UniMed. It has no Flag_SC, unlike the count methods in
    ''' Producto_POS_BL and Serie_Documento_POS_BL.
    ''' </summary>
    Public Shared Function ContarRegistro(ByVal Codigo_UniMed As String) As Integer

        Return Unidad_Medida_DAO.ContarRegistro(Codigo_UniMed)

    End Function

    Public Shared Function Nuevo(ByVal BE As Unidad_Medida_BE) As Boolean

        Return Unidad_Medida_DAO.Nuevo(BE)

    End Function

    Public Shared Function ListarTodos() As DataTable

        Return Unidad_Medida_DAO.ListarTodos()

    End Function

    ''' <summary>
    ''' This returns the detail rows for one Codigo_UniMed as a DataTable, separate from the single
    ''' entity that Obetener returns.
    ''' </summary>
    Public Shared Function ListaDetalles(ByVal Codigo_UniMed As String) As DataTable

        Return Unidad_Medida_DAO.ListaDetalles(Codigo_UniMed)

    End Function

    Public Shared Function ListaCB() As Object

        Return Unidad_Medida_DAO.ListaCB()

    End Function

    ''' <summary>
    ''' Con is forwarded untouched. The Obetener prefix matches the DAO method name exactly, so
    ''' renaming either side breaks the call.
    ''' </summary>
    Public Shared Function Obetener_SedeCentral(ByVal Codigo_UniMed As String, ByVal Con As String) As Unidad_Medida_BE

        Return Unidad_Medida_DAO.Obetener_SedeCentral(Codigo_UniMed, Con)

    End Function

    Public Shared Function ListaDetalles_SedeCentral(ByVal Codigo_UniMed As String, ByVal Con As String) As DataTable

        Return Unidad_Medida_DAO.ListaDetalles_SedeCentral(Codigo_UniMed, Con)

    End Function

    ''' <summary>
    ''' Nuevo_SC takes only the entity. Unlike the two _SedeCentral reads, it receives no Con string
    ''' from this layer.
    ''' </summary>
    Public Shared Function Nuevo_SC(ByVal BE As Unidad_Medida_BE) As Boolean

        Return Unidad_Medida_DAO.Nuevo_SC(BE)

    End Function

End Class
