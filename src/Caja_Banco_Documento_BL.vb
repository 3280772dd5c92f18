Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

''' <summary>
''' Shared pass-throughs to Caja_Banco_Documento_DAO. A document is identified here by bank code,
''' bank account, document code and series, the four arguments that Obtener and Desactivar take.
''' </summary>
Public Class Caja_Banco_Documento_BL
    Public Shared Function Listar_Todos(Codigo_Banco As String, Cuenta_Banco As String) As DataTable
        Return Caja_Banco_Documento_DAO.Listar_Todos(Codigo_Banco, Cuenta_Banco)
    End Function

    ''' <summary>
    ''' Returns a String from the DAO, unlike the Boolean results of Actualiza, Anula and
    ''' Desactivar.
    ''' </summary>
    Public Shared Function Nuevo(BE As Caja_Banco_Documento_BE) As String
        Return Caja_Banco_Documento_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Documento As String, Codigo_Serie As String) As Caja_Banco_Documento_BE
        Return Caja_Banco_Documento_DAO.Obtener(Codigo_Banco, Cuenta_Banco, Codigo_Documento, Codigo_Serie)
    End Function

    Public Shared Function Actualiza(BE As Caja_Banco_Documento_BE) As Boolean
        Return Caja_Banco_Documento_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Anula takes the whole entity, while Desactivar takes only the four identifying values; both
    ''' return the DAO's Boolean.
    ''' </summary>
    Public Shared Function Anula(BE As Caja_Banco_Documento_BE) As Boolean
        Return Caja_Banco_Documento_DAO.Anula(BE)
    End Function

    Public Shared Function Desactivar(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Documento As String, Codigo_Serie As String) As Boolean
        Return Caja_Banco_Documento_DAO.Desactivar(Codigo_Banco, Cuenta_Banco, Codigo_Documento, Codigo_Serie)
    End Function
End Class
