' Cuenta_Banco_POS_BL forwards bank-account listing, creation, reading, updating and combo-box
' requests to Cuenta_Banco_POS_DAO without validation.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


Public Class Cuenta_Banco_POS_BL

    Public Shared Function Listar_Todos() As DataTable

        Return Cuenta_Banco_POS_DAO.Listar_Todos()

    End Function

    Public Shared Function Nuevo(ByVal BE As Cuenta_Banco_POS_BE) As Boolean

        Return Cuenta_Banco_POS_DAO.Nuevo(BE)

    End Function

    ''' <summary>
    ''' Records here are looked up by the Cuenta_Banco string, not by an Integer code.
    ''' </summary>
    Public Shared Function Obtener(ByVal Cuenta_Banco As String) As Cuenta_Banco_POS_BE

        Return Cuenta_Banco_POS_DAO.Obtener(Cuenta_Banco)

    End Function

    Public Shared Function Actualiza(ByVal BE As Cuenta_Banco_POS_BE) As Boolean

        Return Cuenta_Banco_POS_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Flag_Todos and Filtro are passed through unchanged. Their effect on the list is set in
    ''' Cuenta_Banco_POS_DAO.Lista_CB.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Flag_Todos As Boolean, ByVal Filtro As String) As Object

        Return Cuenta_Banco_POS_DAO.Lista_CB(Flag_Todos, Filtro)

    End Function

End Class
