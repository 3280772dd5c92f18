Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

''' <summary>
''' Shared pass-throughs to Vendedor_DAO. Nuevo and the two lookup methods take Flag_SC; the rest do
''' not.
''' </summary>
Public Class Vendedor_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Vendedor_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' The Integer result comes straight from the DAO and is not checked here.
    ''' </summary>
    Public Shared Function Nuevo(BE As Vendedor_BE, Flag_SC As Boolean) As Integer
        Return Vendedor_DAO.Nuevo(BE, Flag_SC)
    End Function

    Public Shared Function Obtener(Codigo_Vendedor As Integer) As Vendedor_BE
        Return Vendedor_DAO.Obtener(Codigo_Vendedor)
    End Function

    ''' <summary>
    ''' Lookups by identity document number and by the Vendedor string, each returning a Vendedor_BE
    ''' from the DAO.
    ''' </summary>
    Public Shared Function Obtener_Vendedor_NroDoc(Documento_Identidad As String, Flag_SC As Boolean) As Vendedor_BE
        Return Vendedor_DAO.Obtener_Vendedor_NroDoc(Documento_Identidad, Flag_SC)
    End Function

    Public Shared Function Obtener_Vendedor(Vendedor As String, Flag_SC As Boolean) As Vendedor_BE
        Return Vendedor_DAO.Obtener_Vendedor(Vendedor, Flag_SC)
    End Function

    Public Shared Function Actualiza(BE As Vendedor_BE) As Boolean
        Return Vendedor_DAO.Actualiza(BE)
    End Function

End Class
