' Instance wrapper over MotorPromociones_DAO. Saving and updating send one entity plus fourteen
' DataTables in a single call. Reading back uses one method per table, keyed by the motor id.
' Further queries return the day's promotions per sucursal, onomastico promotions, ticket counts,
' convenios, combos and reports. Nothing is validated or transformed here; each result is exactly
' what the DAO returns.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class MotorPromociones_BL
    ''' <summary>
    ''' Created once per MotorPromociones_BL instance and shared by every method of it.
    ''' </summary>
    Dim DAO As New MotorPromociones_DAO

    ''' <summary>
    ''' TraerTodos and TraerTodosQueTienenFechaFin take the same date range and differ only in the
    ''' DAO query they call.
    ''' </summary>
    Public Function TraerTodos(fechaInicio As DateTime, fechaFin As DateTime) As DataTable
        Return DAO.TraerTodos(fechaInicio, fechaFin)
    End Function

    Public Function TraerTodosQueTienenFechaFin(fechaInicio As DateTime, fechaFin As DateTime) As DataTable
        Return DAO.TraerTodosQueTienenFechaFin(fechaInicio, fechaFin)
    End Function

    ''' <summary>
    ''' All fourteen tables are DataTables passed by position. Swapping two in a call still compiles
    ''' but routes rows to the wrong set, so keep this order identical to Actualizar and to the DAO.
    ''' </summary>
    Public Function Nuevo(ByVal BE As MotorPromociones_BE,
                          TBParametros As DataTable,
                          TBParametrosCaracteristicas As DataTable,
                          TBSucursales As DataTable,
                          TBCategoriasLineas As DataTable,
                          TBDNI As DataTable,
                          TBConvenio As DataTable,
                          TBMarcas As DataTable,
                          TBProductos As DataTable,
                          TBProductosLN As DataTable,
                          TBCombo As DataTable,
                         TBGrupo As DataTable,
                          TBCategoriasLineas2 As DataTable, TBProductos22 As DataTable,
                         TBFormaPago As DataTable) As Boolean
        ' Arguments go on in declaration order, one to one, so adding a table means changing this
        ' signature, this call and the DAO together.
        Return DAO.Nuevo(BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenio, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo, TBCategoriasLineas2, TBProductos22, TBFormaPago)
    End Function

    ''' <summary>
    ''' Takes the same fourteen tables in the same order as Nuevo, so a screen can build the set
    ''' once for both create and update.
    ''' </summary>
    Public Function Actualizar(ByVal BE As MotorPromociones_BE,
                           TBParametros As DataTable,
                           TBParametrosCaracteristicas As DataTable,
                           TBSucursales As DataTable,
                           TBCategoriasLineas As DataTable,
                           TBDNI As DataTable,
                           TBConvenio As DataTable,
                          TBMarcas As DataTable,
                           TBProductos As DataTable,
                           TBProductosLN As DataTable,
                           TBCombo As DataTable,
                          TBGrupo As DataTable,
                          TBCategoriasLineas2 As DataTable, TBProductos22 As DataTable,
                          TBFormaPago As DataTable) As Boolean
        Return DAO.Actualizar(BE, TBParametros, TBParametrosCaracteristicas, TBSucursales, TBCategoriasLineas, TBDNI, TBConvenio, TBMarcas, TBProductos, TBProductosLN, TBCombo, TBGrupo, TBCategoriasLineas2, TBProductos22, TBFormaPago)
    End Function

    ''' <summary>
    ''' Anula needs an audit id, while Eliminar takes only the motor id.
    ''' </summary>
    Public Function Anula(ByVal IdMotor As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return DAO.Anula(IdMotor, IdAuditoria)
    End Function

    Public Function Eliminar(ByVal idMotor As Integer) As Boolean
        Return DAO.Eliminar(idMotor)
    End Function

    Public Function TraerPorID(ByVal id As Integer) As MotorPromociones_BE
        Return DAO.TraerPorID(id)
    End Function
    ''' <summary>
    ''' Each read-back method from here to TraerProductosListaNegra takes the motor id and returns
    ''' one table.
    ''' </summary>
    Public Function TraerParametros(ByVal idMotor As Integer) As DataTable
        Return DAO.TraerParametros(idMotor)
    End Function
    ''' <summary>
    ''' Also needs IdMotorParametro, so it returns the characteristics for one parameter at a time.
    ''' </summary>
    Public Function TraerParametrosCaracteristicas(ByVal IdMotor As Integer, ByVal IdMotorParametro As Integer) As DataTable
        Return DAO.TraerParametrosCaracteristicas(IdMotor, IdMotorParametro)
    End Function
    Public Function TraerSucursales(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerSucursales(IdMotor)
    End Function
    Public Function TraerCategoriasLineas(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerCategoriasLineas(IdMotor)
    End Function
    Public Function TraerCategoriasLineas2(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerCategoriasLineas2(IdMotor)
    End Function
    Public Function TraerDNI(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerDNI(IdMotor)
    End Function
    Public Function TraerFormaPago(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerFormaPago(IdMotor)
    End Function

    Public Function TraerCombo(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerCombo(IdMotor)
    End Function

    Public Function TraerGrupo(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerGrupo(IdMotor)
    End Function

    Public Function TraerConvenios(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerConvenios(IdMotor)
    End Function
    Public Function TraerMarcas(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerMarcas(IdMotor)
    End Function
    Public Function TraerProductos(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerProductos(IdMotor)
    End Function
    Public Function TraerProductos2(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerProductos2(IdMotor)
    End Function
    Public Function TraerProductosListaNegra(ByVal IdMotor As Integer) As DataTable
        Return DAO.TraerProductosListaNegra(IdMotor)
    End Function
    ''' <summary>
    ''' Forwards a whole table of promotions in one call and returns the DAO's single Boolean for
    ''' the batch.
    ''' </summary>
    Public Function ActualizarEstados(dtPromo As DataTable) As Boolean
        Return DAO.ActualizarEstados(dtPromo)
    End Function

    ''' <summary>
    ''' Returns a List of entities rather than a DataTable, as do the onomastico and ticket-count
    ''' queries below.
    ''' </summary>
    Public Function TraerPromocionesDelDiaPorSucursal(idEmpresa As Integer, idSucursal As Integer) As List(Of MotorPromociones_BE)
        Return DAO.TraerPromocionesDelDiaPorSucursal(idEmpresa, idSucursal)
    End Function

    ''' <summary>
    ''' The onomastico date, idPersona and codigo_marca are forwarded along with company and
    ''' sucursal; codigo_marca is an Integer here.
    ''' </summary>
    Public Function TraerPromocionesDelOnomastico(idEmpresa As Integer, idSucursal As Integer, onomastico As Date, idPersona As Integer, codigo_marca As Integer) As List(Of MotorPromociones_BE)
        Return DAO.TraerPromocionesDelOnomastico(idEmpresa, idSucursal, onomastico, idPersona, codigo_marca)
    End Function

    ''' <summary>
    ''' Returns a List(Of MotorPromociones_BE) rather than a number, so callers read any count from
    ''' the entities.
    ''' </summary>
    Public Function TraerCantidadTickets(idEmpresa As Integer, idSucursal As Integer, idPersona As Integer) As List(Of MotorPromociones_BE)
        Return DAO.TraerCantidadTickets(idEmpresa, idSucursal, idPersona)
    End Function

    ''' <summary>
    ''' The filtro on each report method is optional and forwarded as received, and each report
    ''' method calls its own DAO query.
    ''' </summary>
    Public Function TraerDatosReporte(Optional filtro As String = "") As DataTable
        Return DAO.TraerDatosReporte(filtro)
    End Function

    Public Function TraerDatosReporteMotorVentas(Optional filtro As String = "") As DataTable
        Return DAO.TraerDatosReporteMotorVentas(filtro)
    End Function
    Public Function TraerDatosReporteMotorVentasDescuentosManuales(Optional filtro As String = "") As DataTable
        Return DAO.TraerDatosReporteMotorVentasDescuentosManuales(filtro)
    End Function
    ''' <summary>
    ''' Unlike the neighbouring report methods, this one takes a transaction id instead of a filter.
    ''' </summary>
    Public Function TraerDatosReporteMotorDescuentosManuales(ByVal IdTransaccion As Integer) As DataTable
        Return DAO.TraerDatosReporteMotorDescuentosManuales(IdTransaccion)
    End Function
    Public Function TraerListadoConvenios(IdEmpresa As Integer, IdSucursal As Integer) As DataTable
        Return DAO.TraerListadoConvenios(IdEmpresa, IdSucursal)
    End Function
    ''' <summary>
    ''' Needs both the person and the motor id, whereas TraerDetalleDescuentos needs only the
    ''' person.
    ''' </summary>
    Public Function TraerDetalleCumpleanios(IdPersona As Integer, IdMotor As Integer) As DataTable
        Return DAO.TraerDetalleCumpleanios(IdPersona, IdMotor)
    End Function
    Public Function TraerDetalleDescuentos(IdPersona As Integer) As DataTable
        Return DAO.TraerDetalleDescuentos(IdPersona)
    End Function
    Public Function TraerDetalleCombos(idEmpresa As Integer, idSucursal As Integer) As DataTable
        Return DAO.TraerDetalleCombos(idEmpresa, idSucursal)
    End Function
    Public Function TraerDatosVistaValesArrowON(Optional filtro As String = "") As DataTable
        Return DAO.TraerDatosVistaValesArrowON(filtro)
    End Function
End Class
