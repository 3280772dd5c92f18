' Stand-in for the data tier: Almacen_Movimiento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Almacen_Movimiento_DAO

    Public Shared Function Actualiza(BE As Almacen_Movimiento_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function buscaMovimento(campo As String, valor As String, entrada_salida As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), campo, valor, entrada_salida)
    End Function

    Public Shared Function buscarMovimentoCompra() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Elimina(IdMovimiento As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IdMovimiento)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Entrada_Salida As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Entrada_Salida)
    End Function

    Public Shared Function Lista_TipoCola() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Almacen_Movimiento_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(IdMovimiento As Integer) As Almacen_Movimiento_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMovimiento)
    End Function

    Public Shared Function traerAlmacenMovimientosCuenta(idmovimiento As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idmovimiento)
    End Function

    Public Shared Function traerMovimientosPorAlmacen(idalmacen As Integer, tipoMovimiento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen, tipoMovimiento)
    End Function

    Public Shared Function traerMovimientosPorAlmacenPorEmpresa(idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function
End Class
