' Shared pass-throughs to VTEX_ALMACENES_WHITELABELS_DAO. One lists warehouse to white-label links
' for a warehouse id given as a string; the other resolves an integer id from a field name, a
' white label and an optional brand code.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class VTEX_ALMACENES_WHITELABELS_BL
    Public Shared Function Listar_Almacenes_WhiteLabels(ByVal IDALMACEN As String) As DataTable
        Return VTEX_ALMACENES_WHITELABELS_DAO.Listar_Almacenes_WhiteLabels(IDALMACEN)
    End Function
    ''' <summary>
    ''' When codigo_marca is omitted, its declared default is still forwarded as the third DAO
    ''' argument.
    ''' </summary>
    Public Shared Function Listar_ID_Almacenes_WhiteLabels(ByVal CAMPO As String, ByVal WhiteLabels As String, Optional ByVal codigo_marca As String = "") As Integer
        Return VTEX_ALMACENES_WHITELABELS_DAO.Listar_ID_Almacenes_WhiteLabels(CAMPO, WhiteLabels, codigo_marca)
    End Function
End Class
