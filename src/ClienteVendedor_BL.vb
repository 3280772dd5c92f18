Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities


''' <summary>
''' Forwards each call to ClienteVendedor_DAO. Flag_SC is passed through unchanged where present,
''' while Obtener and Actualiza take no such flag.
''' </summary>
Public Class ClienteVendedor_BL
    Public Shared Function Listar_Todos() As DataTable
        Return ClienteVendedor_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' The Integer result comes straight from the DAO, and nothing here checks it.
    ''' </summary>
    Public Shared Function Nuevo(BE As ClienteVendedor_BE, Flag_SC As Boolean) As Integer
        Return ClienteVendedor_DAO.Nuevo(BE, Flag_SC)
    End Function

    Public Shared Function Obtener(Codigo_Vendedor As Integer) As ClienteVendedor_BE
        Return ClienteVendedor_DAO.Obtener(Codigo_Vendedor)
    End Function

    ''' <summary>
    ''' Two lookups, one by identity document number and one by the Vendedor string; both return a
    ''' ClienteVendedor_BE from the DAO.
    ''' </summary>
    Public Shared Function Obtener_Vendedor_NroDoc(Documento_Identidad As String, Flag_SC As Boolean) As ClienteVendedor_BE
        Return ClienteVendedor_DAO.Obtener_Vendedor_NroDoc(Documento_Identidad, Flag_SC)
    End Function

    Public Shared Function Obtener_Vendedor(Vendedor As String, Flag_SC As Boolean) As ClienteVendedor_BE
        Return ClienteVendedor_DAO.Obtener_Vendedor(Vendedor, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As ClienteVendedor_BE) As Boolean
        Return ClienteVendedor_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Passes only the document number and takes no Flag_SC.
    ''' </summary>
    Public Shared Function Validar_Vendedor_NroDoc(Documento_Identidad As String) As Boolean
        Return ClienteVendedor_DAO.Validar_Vendedor_NroDoc(Documento_Identidad)
    End Function

End Class
