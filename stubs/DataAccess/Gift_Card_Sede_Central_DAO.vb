' Stand-in for the data tier: Gift_Card_Sede_Central_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Gift_Card_Sede_Central_DAO

    Public Shared Function Genera_Voucher_Contable_GC_Corporativo(Gift_Card As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Gift_Card)
    End Function

    Public Shared Function ListaCabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaDetalle(Gift_Card As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Gift_Card)
    End Function

    Public Shared Function ListaGCCorporativo() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Gift_Pos_BE, Flag_SC As Boolean, Valor As Object) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC, Valor)
    End Function

    Public Shared Function Nuevo_Corporativo(BE As Gift_Card_Sede_Central_BE, Flag_SC As Boolean, Valor As Object) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC, Valor)
    End Function

    Public Shared Function Nuevo_Detalle(BE As Gift_Card_Sede_Central_BE, Flag_SC As Boolean, Valor As Object) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC, Valor)
    End Function

    Public Shared Function Obtener_Cabecera(Gift_Card As String, Con As String) As Gift_Card_Sede_Central_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Gift_Card, Con)
    End Function
End Class
