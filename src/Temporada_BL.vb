Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

''' <summary>
''' Every method forwards to Temporada_DAO. Flag_SC is passed through untouched; this layer does not
''' interpret it.
''' </summary>
Public Class Temporada_BL

    ''' <summary>
    ''' Lista Temporada Ordenado por Codigo
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Codigo_Temporada() As String, ByVal Flag_SC As Boolean) As DataTable

        Return Temporada_DAO.Listar_Todos(Codigo_Temporada, Flag_SC)

    End Function

    ''' <summary>
    ''' Cuenta la cantidad de ocurrencia del Codigo_Temporada
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal CodigoTemporada As Integer) As Integer

        Return Temporada_DAO.Contar_Registro(CodigoTemporada)

    End Function

    ''' <summary>
    ''' Registra Codigo_Temporada
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Temporada_BE) As Boolean

        Return Temporada_DAO.Nuevo(BE)

    End Function

    ''' <summary>
    ''' Obtiene Codigo_Temporada
    ''' </summary>
    Public Shared Function Obtener(ByVal CodigoTemporada As Integer, ByVal Flag_SC As Boolean) As Temporada_BE

        Return Temporada_DAO.Obtener(CodigoTemporada, Flag_SC)

    End Function

    ''' <summary>
    ''' Actualiza Codigo_Temporada
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Temporada_BE) As Boolean

        Return Temporada_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Lista para el Combo
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Flag_SC As Boolean) As Object

        Return Temporada_DAO.Lista_CB(Flag_SC)

    End Function

End Class
