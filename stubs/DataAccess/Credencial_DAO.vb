' Stand-in for the data tier: Credencial_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Credencial_DAO

    Public Shared Function BorraCredencial() As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CBCredenciales(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function CreaCredencial(Codigo As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Codigo)
    End Function

    Public Shared Function CreaCredenciales() As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ExisteCredencial() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ExisteListaCredenciales() As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ObtieneCredencial() As General.eCredencial
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
