' Forwards bank-account requests to CuentaBanco_DAO: filtered listing, creation, update, and
' lookup of a single Cuenta_Banco_BE by its account code string. Four list helpers return the DAO
' result as is. Three of them take a flag and a filter, while series takes a document code and a
' filter.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class CuentaBanco_BL

    Public Shared Function Listar_Todos(filtro As String) As DataTable

        Dim dt = CuentaBanco_DAO.Listar_Todos(filtro)

        Return dt

    End Function

    Public Shared Function Nuevo(BE As Cuenta_Banco_BE) As Boolean

        Return CuentaBanco_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(Cuenta_Banco As String) As Cuenta_Banco_BE
        Dim BE As Cuenta_Banco_BE = CuentaBanco_DAO.Obtener(Cuenta_Banco)
        Return BE
    End Function

    Public Shared Function Actualiza(BE As Cuenta_Banco_BE) As Boolean
        Return CuentaBanco_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Lista_CB, Lista_CB2, series and Lista_CB_BandejaCierre have no As clause, so their results
    ''' reach callers typed as Object.
    ''' </summary>
    Public Shared Function Lista_CB(Flag_Todos As Boolean, Filtro As String)
        Dim dt = CuentaBanco_DAO.Lista_CB(Flag_Todos, Filtro)
        Return dt
    End Function


    Public Shared Function Lista_CB2(Flag_Todos As Boolean, Filtro As String)
        Dim dt = CuentaBanco_DAO.Lista_CB2(Flag_Todos, Filtro)
        Return dt
    End Function
    Public Shared Function series(codigo_documento As String, Filtro As String)
        Dim dt = CuentaBanco_DAO.series(codigo_documento, Filtro)
        Return dt
    End Function


    Public Shared Function Lista_CB_BandejaCierre(Flag_Todos As Boolean, Filtro As String)
        Dim dt = CuentaBanco_DAO.Lista_CB_BandejaCierre(Flag_Todos, Filtro)
        Return dt
    End Function

End Class
