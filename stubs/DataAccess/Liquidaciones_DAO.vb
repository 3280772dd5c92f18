' Stand-in for the data tier: Liquidaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Liquidaciones_DAO

    Public Shared Function actualizar(BE As Liquidaciones_BE, TBDetalle As DataTable, TBSucursal As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBDetalle, TBSucursal)
    End Function

    Public Shared Function Anula(id As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function listarLiquidaciones(FechaInicio As String, FechaFin As String, idempresa As Integer, idproveedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), FechaInicio, FechaFin, idempresa, idproveedor)
    End Function

    Public Shared Function listarLiquidacionesDetalles(idliquidacion As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idliquidacion)
    End Function

    Public Shared Function nuevaLiquidacion(TBDetalle As DataTable, fechainicio As Date, fechafin As Date, idproveedor As String, tipo As String, idempresa As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TBDetalle, fechainicio, fechafin, idproveedor, tipo, idempresa)
    End Function

    Public Shared Function nuevo(BE As Liquidaciones_BE, TBDetalle As DataTable, TBSucursal As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBDetalle, TBSucursal)
    End Function

    Public Shared Function traerDatosParaLiquidar(FechaInicio As String, FechaFin As String, idempresa As Integer, idproveedor As Integer, idtipo_consignacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), FechaInicio, FechaFin, idempresa, idproveedor, idtipo_consignacion)
    End Function

    Public Shared Function traerDetalle(idliquidacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idliquidacion)
    End Function

    Public Shared Function traerLiquidacionesAbiertasPorMarca(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function traerPorID(id As Integer) As Liquidaciones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerSucursales(idquidacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idquidacion)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
