' Wraps GrupoDAO for listing, reading, creating, updating, blocking, unblocking and deleting
' groups. Each operation is a direct Shared call that returns the DAO's result as is.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class GrupoBL
    Public Shared Function ListaTodos() As DataTable
        Return GrupoDAO.ListaTodos()
    End Function
    Public Shared Function Actualiza(BE As GrupoBE) As Boolean
        Return GrupoDAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Returns an Integer from the DAO, unlike the Boolean from Actualiza, and passes the value
    ''' back untouched.
    ''' </summary>
    Public Shared Function Nuevo(BE As GrupoBE) As Integer
        Return GrupoDAO.Nuevo(BE)
    End Function
    Public Shared Function ListaUsuarios(IDGrupo As Integer) As DataTable
        Return GrupoDAO.ListaUsuarios(IDGrupo)
    End Function
    Public Shared Function Leer(IDGrupo As Integer) As GrupoBE
        Return GrupoDAO.Leer(IDGrupo)
    End Function
    ''' <summary>
    ''' Bloquear and DesBloquear take only the group id and return the DAO's Boolean.
    ''' </summary>
    Public Shared Function Bloquear(IDGrupo As Integer) As Boolean
        Return GrupoDAO.Bloquear(IDGrupo)
    End Function
    Public Shared Function DesBloquear(IDGrupo As Integer) As Boolean
        Return GrupoDAO.DesBloquear(IDGrupo)
    End Function
    Public Shared Function Eliminar(IDGrupo As Integer) As Boolean
        Return GrupoDAO.Eliminar(IDGrupo)
    End Function
    ''' <summary>
    ''' Called without parentheses, which Visual Basic allows for a parameterless function.
    ''' </summary>
    Public Shared Function ListaCB() As DataTable
        Return GrupoDAO.ListaCB
    End Function
End Class
