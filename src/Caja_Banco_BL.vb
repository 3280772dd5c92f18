' Passes cash-and-bank records between callers and Caja_Banco_DAO without change, with lookups
' keyed by the string Codigo_Banco.
Imports TelviZo.DataAccess

Public Class Caja_Banco_BL
    Public Shared Function Listar_Todos() As DataTable
        Return Caja_Banco_DAO.Listar_Todos()
    End Function
    Public Shared Function Nuevo(ByVal BE As TelviZo.BusinessEntities.Caja_Banco_BE) As Boolean
        Return Caja_Banco_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal Codigo_Banco As String) As TelviZo.BusinessEntities.Caja_Banco_BE
        Return Caja_Banco_DAO.Obtener(Codigo_Banco)
    End Function
    ''' <summary>
    ''' Returns only a string for the given Codigo_Banco, exactly as the DAO supplies it, instead of
    ''' the full Caja_Banco_BE that Obtener returns.
    ''' </summary>
    Public Shared Function Obtener_Archivo(ByVal Codigo_Banco As String) As String
        Return Caja_Banco_DAO.Obtener_Archivo(Codigo_Banco)
    End Function
    Public Shared Function Actualiza(ByVal BE As TelviZo.BusinessEntities.Caja_Banco_BE) As Boolean
        Return Caja_Banco_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' The result is typed Object, so callers must cast it to whatever the DAO actually returns.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Filtro As String) As Object
        Return Caja_Banco_DAO.Lista_CB(Filtro)
    End Function
End Class
