' Instance-based wrapper over Liquidaciones_DAO. Each method forwards its arguments to the
' same-named DAO method and returns the result, so creating, updating, deleting, voiding, reading
' and listing liquidaciones depend on the DAO alone.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Liquidaciones_BL
    ''' <summary>
    ''' One DAO object is created per Liquidaciones_BL instance and reused by every method of that
    ''' instance, so any state the DAO keeps lives as long as this wrapper.
    ''' </summary>
    Dim DAO As New Liquidaciones_DAO
    ''' <summary>
    ''' The entity, TBDetalle and TBSucursal travel together in one call; actualizar takes the same
    ''' three in the same order.
    ''' </summary>
    Public Function nuevo(ByVal BE As Liquidaciones_BE, TBDetalle As DataTable, TBSucursal As DataTable) As Boolean
        Return DAO.nuevo(BE, TBDetalle, TBSucursal)
    End Function

    Public Function actualizar(ByVal BE As Liquidaciones_BE, TBDetalle As DataTable, TBSucursal As DataTable) As Boolean
        Return DAO.actualizar(BE, TBDetalle, TBSucursal)
    End Function

    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    Public Function anula(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    ''' <summary>
    ''' Overload without an audit id. The two anula forms are chosen by argument count, and each
    ''' reaches a different DAO.Anula overload.
    ''' </summary>
    Public Function anula(ByVal id As Integer) As Boolean
        Return DAO.Anula(id)
    End Function

    Public Function traerPorID(ByVal id As Integer) As Liquidaciones_BE
        Return DAO.traerPorID(id)
    End Function
    Public Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function

    Public Function traerDetalle(ByVal idliquidacion As Integer) As DataTable
        Return DAO.traerDetalle(idliquidacion)
    End Function

    Public Function traerSucursales(ByVal idquidacion As Integer) As DataTable
        Return DAO.traerSucursales(idquidacion)
    End Function

    Public Function traerLiquidacionesAbiertasPorMarca(ByVal idsucursal As Integer) As DataTable
        Return DAO.traerLiquidacionesAbiertasPorMarca(idsucursal)
    End Function

    ''' <summary>
    ''' Both dates arrive as strings and are passed on unparsed, so their format is whatever the DAO
    ''' expects; no conversion or range check happens here.
    ''' </summary>
    Public Function traerDatosParaLiquidar(FechaInicio As String, FechaFin As String, idempresa As Integer, idproveedor As Integer, idtipo_consignacion As Integer) As DataTable
        Return DAO.traerDatosParaLiquidar(FechaInicio, FechaFin, idempresa, idproveedor, idtipo_consignacion)
    End Function

    Public Function listarLiquidaciones(FechaInicio As String, FechaFin As String, idempresa As Integer, idproveedor As Integer) As DataTable
        Return DAO.listarLiquidaciones(FechaInicio, FechaFin, idempresa, idproveedor)
    End Function
    ''' <summary>
    ''' Takes the id as a String, while traerDetalle takes an Integer.
    ''' </summary>
    Public Function listarLiquidacionesDetalles(idliquidacion As String) As DataTable
        Return DAO.listarLiquidacionesDetalles(idliquidacion)
    End Function
    ''' <summary>
    ''' idproveedor, tipo and idempresa come in as strings here, unlike traerDatosParaLiquidar,
    ''' which takes the ids as integers.
    ''' </summary>
    Public Function nuevaLiquidacion(TBDetalle As DataTable, fechainicio As Date, fechafin As Date, idproveedor As String, tipo As String, idempresa As String) As Boolean
        Return DAO.nuevaLiquidacion(TBDetalle, fechainicio, fechafin, idproveedor, tipo, idempresa)
    End Function
End Class
