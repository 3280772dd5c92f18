' Shared pass-through to Marca_DAO for listing, counting, creating, reading and updating brands.
' No argument is checked or changed on the way.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Marca_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Marca_DAO.Listar_Todos(filtro)
    End Function
    Public Shared Function Listar_Todos2(ByVal filtro As String) As DataTable
        Return Marca_DAO.Listar_Todos2(filtro)
    End Function
    Public Shared Function TraerMarcasPorPersona(idPersona As Integer) As DataTable
        Return Marca_DAO.TraerMarcasPorPersona(idPersona)
    End Function
    Public Shared Function Contar_Registro(ByVal Codigo_Marca As Integer) As Integer
        Return Marca_DAO.Contar_Registro(Codigo_Marca)
    End Function

    ''' <summary>
    ''' Cod_Def is forwarded together with the entity, and its effect is decided in the DAO.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Marca_BE, ByVal Cod_Def As Boolean) As Boolean
        Return Marca_DAO.Nuevo(BE, Cod_Def)
    End Function
    ''' <summary>
    ''' Flag_SC is passed along with the code here, and again in Lista_CB.
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Marca As Integer, ByVal Flag_SC As Boolean) As Marca_BE
        Return Marca_DAO.Obtener(Codigo_Marca, Flag_SC)
    End Function
    Public Shared Function Actualiza(ByVal BE As Marca_BE) As Boolean
        Return Marca_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' No return type is declared, so the result comes back as Object. Flag_SC and Flag_Todos are
    ''' passed through unchanged.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Flag_SC As Boolean, ByVal Flag_Todos As Boolean)
        Return Marca_DAO.Lista_CB(Flag_SC, Flag_Todos)
    End Function

End Class
