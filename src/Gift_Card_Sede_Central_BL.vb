' Forwards head-office gift card operations to Gift_Card_Sede_Central_DAO and returns its results
' unchanged. Each of the three write methods that take Flag_SC passes Nothing as the third DAO
' argument, so callers of this class cannot supply that argument. Obtener_Cabecera is the only
' method that takes a Con string.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Gift_Card_Sede_Central_BL
    Public Shared Function Nuevo(ByVal BE As Gift_Pos_BE, ByVal Flag_SC As Boolean) As Boolean
        ' The third DAO argument is fixed to Nothing; only Flag_SC and the entity come from the
        ' caller. Nuevo_Detalle and Nuevo_Corporativo follow the same pattern.
        Return Gift_Card_Sede_Central_DAO.Nuevo(BE, Flag_SC, Nothing)
    End Function
    Public Shared Function Nuevo_Detalle(ByVal BE As Gift_Card_Sede_Central_BE, ByVal Flag_SC As Boolean) As Boolean
        Return Gift_Card_Sede_Central_DAO.Nuevo_Detalle(BE, Flag_SC, Nothing)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal Gift_Card As String, ByVal Con As String) As Gift_Card_Sede_Central_BE
        Return Gift_Card_Sede_Central_DAO.Obtener_Cabecera(Gift_Card, Con)
    End Function
    Public Shared Function ListaCabecera() As DataTable
        Return Gift_Card_Sede_Central_DAO.ListaCabecera()
    End Function
    Public Shared Function ListaDetalle(ByVal Gift_Card As String) As DataTable
        Return Gift_Card_Sede_Central_DAO.ListaDetalle(Gift_Card)
    End Function

    Public Shared Function ListaGCCorporativo() As DataTable
        Return Gift_Card_Sede_Central_DAO.ListaGCCorporativo
    End Function

    Public Shared Function Nuevo_Corporativo(ByVal BE As Gift_Card_Sede_Central_BE, ByVal Flag_SC As Boolean) As Boolean
        Return Gift_Card_Sede_Central_DAO.Nuevo_Corporativo(BE, Flag_SC, Nothing)
    End Function
    ''' <summary>
    ''' Takes only the gift card code and returns the DAO's Boolean unchanged.
    ''' </summary>
    Public Shared Function Genera_Voucher_Contable_GC_Corporativo(ByVal Gift_Card As String) As Boolean
        Return Gift_Card_Sede_Central_DAO.Genera_Voucher_Contable_GC_Corporativo(Gift_Card)
    End Function
End Class
