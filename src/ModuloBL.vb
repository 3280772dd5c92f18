' Forwards module (program) listing, reading, creating, updating, access lookup and deletion to
' ModuloDAO, returning its results unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class ModuloBL
    Public Shared Function ListaTodos() As DataTable
        Return ModuloDAO.ListaTodos()
    End Function
    Public Shared Function Actualiza(BE As ModuloBE) As Boolean
        Return ModuloDAO.Actualiza(BE)
    End Function
    Public Shared Function Nuevo(BE As ModuloBE) As Integer
        Return ModuloDAO.Nuevo(BE)
    End Function
    Public Shared Function Leer(IDPrograma As Integer) As ModuloBE
        Return ModuloDAO.Leer(IDPrograma)
    End Function
    ''' <summary>
    ''' IDPrograma is a String here but an Integer in Leer and Eliminar, so a caller holding the
    ''' Integer id must convert it first.
    ''' </summary>
    Public Shared Function AccesosPrograma(IDPrograma As String) As DataTable
        Return ModuloDAO.AccesosPrograma(IDPrograma)
    End Function
    Public Shared Function Eliminar(IDPrograma As Integer) As Boolean
        Return ModuloDAO.Eliminar(IDPrograma)
    End Function
End Class
