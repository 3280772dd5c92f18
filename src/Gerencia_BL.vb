' Stateless Shared wrapper that passes listing, counting, creation, lookup, update and deletion of
' GerenciaBE records to Gerencia_DAO unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Mantenimiento_BE

Public Class Gerencia_BL
    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Gerencia_DAO.Listar_Todos(filtro)
    End Function
    ''' <summary>
    ''' Takes no filter, so the count is independent of the filtro given to Listar_Todos.
    ''' </summary>
    Public Shared Function Contar_Registro() As Integer
        Return Gerencia_DAO.Contar_Registro()
    End Function
    Public Shared Function Nuevo(ByVal BE As GerenciaBE) As Boolean
        Return Gerencia_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idGerencia As Integer) As GerenciaBE
        Return Gerencia_DAO.Obtener(idGerencia)
    End Function
    Public Shared Function Actualiza(ByVal BE As GerenciaBE) As Boolean
        Return Gerencia_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Returns whatever the DAO yields as Object rather than a Boolean, so callers decide how to
    ''' read it.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idGerencia As Integer) As Object
        Return Gerencia_DAO.Eliminar(idGerencia)
    End Function
End Class
