' Serie_Documento_POS_BL counts and creates document series through Serie_Documento_POS_DAO. Both
' methods take Flag_SC, so a count made before Nuevo should use the same flag.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Serie_Documento_POS_BL

    ''' <summary>
    ''' A series is identified by Codigo_Documento together with the Integer Numero_Serie.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Documento As String, ByVal Numero_Serie As Integer, ByVal Flag_SC As Boolean) As Integer

        Return Serie_Documento_POS_DAO.Contar_Registro(Codigo_Documento, Numero_Serie, Flag_SC)

    End Function

    Public Shared Function Nuevo(ByVal BE As Serie_Documento_POS_BE, ByVal Flag_SC As Boolean) As Boolean

        Return Serie_Documento_POS_DAO.Nuevo(BE, Flag_SC)

    End Function

End Class
