' Forwards kardex operations (dispatch guides, transfers and adjustments, voids and recalculation
' detail) to Kardex_POS_DAO with arguments and results unchanged. The three guide reads take a
' Boolean Flag_SC that is passed straight through, and the writes return the DAO's Integer.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Kardex_POS_BL

    Public Shared Function Listar_Todos_Guias_Despacho(Fecha_Incio As Date, Fecha_Fin As Date, Flag_SC As Boolean) As DataTable
        Return Kardex_POS_DAO.Listar_Todos_Guias_Despacho(Fecha_Incio, Fecha_Fin, Flag_SC)
    End Function
    Public Shared Function Listar_Todos_Detalles(Codigo_Guia_Almacen As Integer, Codigo_Almacen As String, Flag_SC As Boolean) As DataTable
        Return Kardex_POS_DAO.Listar_Todos_Detalles(Codigo_Guia_Almacen, Codigo_Almacen, Flag_SC)
    End Function
    ''' <summary>
    ''' Nuevo_Guia_Despacho, Nuevo and Nuevo_Tranferencia_Ajuste all take a Kardex_POS_BE and return
    ''' the DAO's Integer unchanged, differing only in which DAO method they call.
    ''' </summary>
    Public Shared Function Nuevo_Guia_Despacho(BE As Kardex_POS_BE) As Integer
        Return Kardex_POS_DAO.Nuevo_Guia_Despacho(BE)
    End Function
    Public Shared Function Obtener(Codigo_Guia_Almacen As Integer, Codigo_Almacen As String, Flag_SC As Boolean) As Kardex_POS_BE
        Return Kardex_POS_DAO.Obtener(Codigo_Guia_Almacen, Codigo_Almacen, Flag_SC)
    End Function
    Public Shared Function Nuevo(ByVal BE As Kardex_POS_BE) As Integer
        Return Kardex_POS_DAO.Nuevo(BE)
    End Function
    ''' <summary>
    ''' The warehouse code comes first here but second in Obtener and Listar_Todos_Detalles, so
    ''' check the order at each call site.
    ''' </summary>
    Public Shared Function Anula(Codigo_Almacen As String, Codigo_Guia_Almacen As Integer) As Boolean
        Return Kardex_POS_DAO.Anula(Codigo_Almacen, Codigo_Guia_Almacen)
    End Function
    Public Shared Function Nuevo_Tranferencia_Ajuste(ByVal BE As Kardex_POS_BE) As Integer
        Return Kardex_POS_DAO.Nuevo_Tranferencia_Ajuste(BE)
    End Function

    ''' <summary>
    ''' Keyed by warehouse and year only, with no Flag_SC.
    ''' </summary>
    Public Shared Function ListaDetalle_Recalculo(ByVal Codigo_Almacen As String, Anio As Integer) As DataTable
        Return Kardex_POS_DAO.ListaDetalle_Recalculo(Codigo_Almacen, Anio)
    End Function

End Class
