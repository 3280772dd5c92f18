' Static forwarders to Empresa_DAO for company records, each returning the DAO result unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Empresa_BL
    Public Shared Function Listar_Todos() As DataTable
        Listar_Todos = Empresa_DAO.Listar_Todos()
    End Function

    Public Shared Function Nuevo(ByVal BE As Empresa_BE) As Boolean
        Nuevo = Empresa_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' flag_logo is passed to the DAO untouched. The three-argument overload below also passes
    ''' flag_certificado_pfx, and the two overloads reach different DAO methods, so passing False
    ''' for the extra flag is not shown to equal the two-argument call.
    ''' </summary>
    Public Shared Function Obtener(ByVal IdEmpresa As Integer, ByVal flag_logo As Boolean) As Empresa_BE
        Obtener = Empresa_DAO.Obtener(IdEmpresa, flag_logo)
    End Function

    Public Shared Function Obtener_Variable(ByVal Filtro As String) As String
        Obtener_Variable = Empresa_DAO.Obtener_Variable(Filtro)
    End Function

    Public Shared Function Obtener(ByVal IdEmpresa As Integer, ByVal flag_logo As Boolean, ByVal flag_certificado_pfx As Boolean) As Empresa_BE
        Obtener = Empresa_DAO.Obtener(IdEmpresa, flag_logo, flag_certificado_pfx)
    End Function

    Public Shared Function Actualiza(ByVal BE As Empresa_BE) As Boolean
        Actualiza = Empresa_DAO.Actualiza(BE)
    End Function


    Public Shared Function Lista_CB(ByVal filtro As String) As DataTable
        Lista_CB = Empresa_DAO.Lista_CB(filtro)
    End Function

End Class
