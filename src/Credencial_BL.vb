' Static facade over Credencial_DAO. Each method passes its arguments on unchanged and returns the
' data-access result, so existence checks, creation, retrieval, listing and deletion behave
' exactly as the DAO implements them.
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Credencial_BL
    Public Shared Function ExisteCredencial() As Boolean
        Return Credencial_DAO.ExisteCredencial()
    End Function
    Public Shared Function ExisteListaCredenciales() As Boolean
        Return Credencial_DAO.ExisteListaCredenciales()
    End Function
    Public Shared Function CreaCredencial(ByVal Codigo As String) As Boolean
        Return Credencial_DAO.CreaCredencial(Codigo)
    End Function
    ''' <summary>
    ''' Returns a General.eCredencial enum value rather than a record, so callers compare it against
    ''' the enum members.
    ''' </summary>
    Public Shared Function ObtieneCredencial() As General.eCredencial
        Return Credencial_DAO.ObtieneCredencial()
    End Function
    Public Shared Function CreaCredenciales() As Boolean
        Return Credencial_DAO.CreaCredenciales()
    End Function
    Public Shared Function CBCredenciales(ByVal Filtro As String) As DataTable
        Return Credencial_DAO.CBCredenciales(Filtro)
    End Function
    Public Shared Function BorraCredencial() As Boolean
        Return Credencial_DAO.BorraCredencial()
    End Function
End Class
