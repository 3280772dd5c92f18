Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

''' <summary>
''' Pass-through to Erp_Grupo_DAO. Group ids are Integer here, but UsuarioBL.cbUsuariosGrupo takes a
''' Short, so ids above 32767 cannot be passed there.
''' </summary>
Public Class Erp_Grupo_BL

    ''' <summary>
    ''' Lista todos los Grupos
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal Filtro As String) As DataTable

        Return Erp_Grupo_DAO.Listar_Todos_Cabecera(Filtro)

    End Function

    ''' <summary>
    ''' Lista todos los Accesos de un Grupo
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal IdGrupo As Integer) As DataTable

        Return Erp_Grupo_DAO.Listar_Todos_Detalles(IdGrupo)

    End Function

    ''' <summary>
    ''' Registra un nuevo Grupo
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Erp_Grupo_BE) As Boolean

        Return Erp_Grupo_DAO.Nuevo(BE)

    End Function

    ''' <summary>
    ''' Detalle de un Grupo
    ''' </summary>
    Public Shared Function Obtener(ByVal IdGrupo As Integer) As Erp_Grupo_BE

        Return Erp_Grupo_DAO.Obtener(IdGrupo)

    End Function

    ''' <summary>
    ''' Actualiza el Detalle de un Grupo
    ''' </summary>
    Public Shared Function Actualiza(ByVal BE As Erp_Grupo_BE) As Boolean

        Return Erp_Grupo_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Elimina un Grupo
    ''' </summary>
    Public Shared Function Elimina(ByVal IdGrupo As Integer) As Boolean

        Return Erp_Grupo_DAO.Elimina(IdGrupo)

    End Function

    ''' <summary>
    ''' Llena el ComboBox
    ''' </summary>
    Public Shared Function Lista_CB() As Object

        Return Erp_Grupo_DAO.Lista_CB()

    End Function


End Class
