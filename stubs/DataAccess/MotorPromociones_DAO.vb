' Stand-in for the data tier: MotorPromociones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class MotorPromociones_DAO

    Public Shared Function Actualizar(BE As MotorPromociones_BE, TBParametros As DataTable, TBParametrosCaracteristicas As DataTable, TBSucursales As DataTable, TBCategoriasLineas As DataTable, TBDNI As DataTable, TBConvenio As DataTable, TBMarcas As DataTable, TBProductos As DataTable, TBProductosLN As DataTable, TBCombo As DataTable, TBGrupo As DataTable, TBCategoriasLineas2 As DataTable, TBProductos22 As DataTable, TBFormaPago As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenio, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo, TBCategoriasLineas2, TBProductos22, TBFormaPago)
    End Function

    Public Shared Function ActualizarEstados(dtPromo As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), dtPromo)
    End Function

    Public Shared Function Anula(IdMotor As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdMotor, IdAuditoria)
    End Function

    Public Shared Function Eliminar(idMotor As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idMotor)
    End Function

    Public Shared Function Nuevo(BE As MotorPromociones_BE, TBParametros As DataTable, TBParametrosCaracteristicas As DataTable, TBSucursales As DataTable, TBCategoriasLineas As DataTable, TBDNI As DataTable, TBConvenio As DataTable, TBMarcas As DataTable, TBProductos As DataTable, TBProductosLN As DataTable, TBCombo As DataTable, TBGrupo As DataTable, TBCategoriasLineas2 As DataTable, TBProductos22 As DataTable, TBFormaPago As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenio, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo, TBCategoriasLineas2, TBProductos22, TBFormaPago)
    End Function

    Public Shared Function TraerCantidadTickets(idEmpresa As Integer, idSucursal As Integer, idPersona As Integer) As List(Of MotorPromociones_BE)
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idEmpresa, idSucursal, idPersona)
    End Function

    Public Shared Function TraerCategoriasLineas(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerCategoriasLineas2(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerCombo(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerConvenios(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerDatosReporte(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerDatosReporteMotorDescuentosManuales(IdTransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTransaccion)
    End Function

    Public Shared Function TraerDatosReporteMotorVentas(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerDatosReporteMotorVentasDescuentosManuales(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerDatosVistaValesArrowON(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function TraerDetalleCombos(idEmpresa As Integer, idSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idEmpresa, idSucursal)
    End Function

    Public Shared Function TraerDetalleCumpleanios(IdPersona As Integer, IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, IdMotor)
    End Function

    Public Shared Function TraerDetalleDescuentos(IdPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function TraerDNI(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerFormaPago(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerGrupo(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerListadoConvenios(IdEmpresa As Integer, IdSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdEmpresa, IdSucursal)
    End Function

    Public Shared Function TraerMarcas(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerParametros(idMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idMotor)
    End Function

    Public Shared Function TraerParametrosCaracteristicas(IdMotor As Integer, IdMotorParametro As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor, IdMotorParametro)
    End Function

    Public Shared Function TraerPorID(id As Integer) As MotorPromociones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function TraerProductos(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerProductos2(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerProductosListaNegra(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerPromocionesDelDiaPorSucursal(idEmpresa As Integer, idSucursal As Integer) As List(Of MotorPromociones_BE)
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idEmpresa, idSucursal)
    End Function

    Public Shared Function TraerPromocionesDelOnomastico(idEmpresa As Integer, idSucursal As Integer, onomastico As Date, idPersona As Integer, codigo_marca As Integer) As List(Of MotorPromociones_BE)
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idEmpresa, idSucursal, onomastico, idPersona, codigo_marca)
    End Function

    Public Shared Function TraerSucursales(IdMotor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdMotor)
    End Function

    Public Shared Function TraerTodos(fechaInicio As Date, fechaFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fechaInicio, fechaFin)
    End Function

    Public Shared Function TraerTodosQueTienenFechaFin(fechaInicio As Date, fechaFin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fechaInicio, fechaFin)
    End Function
End Class
