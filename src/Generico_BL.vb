' Forwards generic-product price-list queries, counts, head-office lookups and inserts to
' Generico_DAO without changing arguments or results.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Generico_BL
    ''' <summary>
    ''' The line, season and brand arrays are handed on as the same array references, so the DAO
    ''' works on the caller's own arrays. Tipo_Busqueda carries the caller's
    ''' Definiciones.eTipoBusqueda choice.
    ''' </summary>
    Public Shared Function ListarTodos_ListaPrecio(Codigo_Categoria As String, Codigo_Linea() As String, Codigo_Temporada() As String, Codigo_Marca() As String _
                                                   , ByVal Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable
        Return Generico_DAO.ListarTodos_ListaPrecio(Codigo_Categoria, Codigo_Linea, Codigo_Temporada, Codigo_Marca _
                                                    , Filtro, Tipo_Busqueda)
    End Function
    Public Shared Function ContarRegistro(Codigo_Generico As String) As Integer
        Return Generico_DAO.ContarRegistro(Codigo_Generico)
    End Function
    ''' <summary>
    ''' This is the only method here that takes a Con string; ContarRegistro and Nuevo pass none.
    ''' </summary>
    Public Shared Function Obetener_SedeCentral(Codigo_Generico As String, Con As String) As Generico_BE
        Return Generico_DAO.Obetener_SedeCentral(Codigo_Generico, Con)
    End Function

    Public Shared Function Nuevo(ByVal BE As Generico_BE) As Boolean
        Return Generico_DAO.Nuevo(BE)
    End Function

End Class
