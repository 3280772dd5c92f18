Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


''' <summary>
''' Separate from UsuarioBL and backed by Usuario_DAO and Usuario_BE. Groups here travel as a
''' List(Of Erp_Grupo_BE), not a DataTable.
''' </summary>
Public Class Usuario_BL

    ''' <summary>
    ''' Lista todos los Usuarios
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable

        Return Usuario_DAO.Listar_Todos()

    End Function

    ''' <summary>
    ''' Registra un nuevo Usuario
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Usuario_BE, _
                                 ByVal BE_Grupo As List(Of Erp_Grupo_BE)) As Boolean

        Return Usuario_DAO.Nuevo(BE, BE_Grupo)

    End Function


    ''' <summary>
    ''' Detalle de un Usuario
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Usuario As String) As Usuario_BE

        Return Usuario_DAO.Obtener(Codigo_Usuario)

    End Function


    ''' <summary>
    ''' Actualiza el Detalle de un Usuario
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Usuario_BE, _
                                     ByVal BE_Grupo As List(Of Erp_Grupo_BE)) As Boolean

        Return Usuario_DAO.Actualiza(BE, BE_Grupo)

    End Function


    ''' <summary>
    ''' Llena el ComboBox
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As Object

        Return Usuario_DAO.Lista_CB(Filtro)

    End Function


End Class
