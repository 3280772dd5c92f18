' Stand-in for the data tier: Kardex_POS_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Kardex_POS_DAO

    Public Shared Function Anula(Codigo_Almacen As String, Codigo_Guia_Almacen As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Almacen, Codigo_Guia_Almacen)
    End Function

    Public Shared Function ListaDetalle_Recalculo(Codigo_Almacen As String, Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Almacen, Anio)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Guia_Almacen As Integer, Codigo_Almacen As String, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Guia_Almacen, Codigo_Almacen, Flag_SC)
    End Function

    Public Shared Function Listar_Todos_Guias_Despacho(Fecha_Incio As Date, Fecha_Fin As Date, Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, Flag_SC)
    End Function

    Public Shared Function Nuevo(BE As Kardex_POS_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Guia_Despacho(BE As Kardex_POS_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Tranferencia_Ajuste(BE As Kardex_POS_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Guia_Almacen As Integer, Codigo_Almacen As String, Flag_SC As Boolean) As Kardex_POS_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Guia_Almacen, Codigo_Almacen, Flag_SC)
    End Function
End Class
