''' <summary>
''' Exercises purchase, import, stock, zoning, cost-audit, quota-import and sales business classes
''' against the shared in-memory store. Most tests create a record and then apply one or more state
''' changes to it. A filtered list then confirms that the arguments of each change landed in the
''' named columns of the same row. Two private helpers build a table of quotas and a DbTransaction
''' whose identity can be checked.
''' </summary>
Public Class OperacionesTests

    <Fact>
    Public Sub Orden_de_compra_se_aprueba_y_anula()
        Dim BE As New Compra_Orden_BE
        Dim IdOrden = Compra_Orden_BL.Nuevo(BE)
        Assert.Same(BE, Compra_Orden_BL.Obtener_Cabecera(IdOrden))
        Assert.True(Compra_Orden_BL.envioAprobacion(IdOrden, "ana", 1))
        Assert.True(Compra_Orden_BL.Aprueba(IdOrden, 2, "conforme"))
        ' One row must hold both the user from envioAprobacion and the note from Aprueba, so both
        ' changes update the same order.
        Assert.Equal(1, Compra_Orden_BL.Listar_Todos_Cabecera(Today, Today, "Obs_Aprobado = 'conforme' AND codigo_usuario = 'ana'").Rows.Count)
        Assert.True(Compra_Orden_BL.Anula(IdOrden, 3, "sin stock"))
        ' The reason given to Anula is stored in the Documento column.
        Assert.Equal(1, Compra_Orden_BL.Listar_Todos_Cabecera(Today, Today, "Documento = 'sin stock'").Rows.Count)
        Assert.True(Compra_Orden_BL.cambiaEstadoOC(IdOrden, 4, "AT", "atendida", ""))
        ' The new state code "AT" must be stored, and the filter also requires Valor = 2 on that
        ' row.
        Assert.Equal(1, Compra_Orden_BL.Listar_Todos_Cabecera(Today, Today, "codigo_estado = 'AT' AND Valor = 2").Rows.Count)
    End Sub

    <Fact>
    Public Sub Aprobador_superior_llega_como_tabla_hash()
        BaseDatos.AgregarFila("Compra_Orden", "idbandeja", 70, "nivel", 2, "codigo_usuario", "jefe")
        ' The higher approver comes back as a collection keyed by column name.
        Assert.Equal("jefe", Compra_Orden_BL.buscaAprobadorSuperior(70, 2, False)("codigo_usuario"))
        ' Level 3 has no approver. Assert.Empty needs a non-null empty collection here, not
        ' Nothing.
        Assert.Empty(Compra_Orden_BL.buscaAprobadorSuperior(70, 3, False))
    End Sub

    <Fact>
    Public Sub Importacion_con_packing_list_y_liquidacion()
        Dim Importacion As New Importaciones_BL, Packing As New PackingList_BL, Gastos As New DataTable
        Dim IdImportacion = Importacion.nuevo(New Importaciones_BE, New DataTable, New DataTable, Gastos, New DataTable)
        Dim IdPacking = Packing.nuevo(New PackingList_BE, New DataTable, New DataTable, New DataTable)
        ' The third table passed to nuevo, the expenses table, is kept by reference in the
        ' TBGastos column.
        Assert.Same(Gastos, Importacion.traerDetalleGastos(IdImportacion).Rows(0)("TBGastos"))
        Assert.True(Importacion.cambiarEstado(IdImportacion, 1, "C", "cerrada"))
        ' The state code "C" from cambiarEstado is what the filter finds.
        Assert.Equal(1, Importacion.traerImportacionesSegunFiltro("codigo_estado = 'C'").Rows.Count)
        Assert.True(Packing.eliminar(IdPacking, 1))
        ' After eliminar, the packing list has no bundles left.
        Assert.Equal(0, Packing.traerComprasPackingBultos(IdPacking).Rows.Count)
    End Sub

    <Fact>
    Public Sub Almacen_registra_y_consulta_stock()
        BaseDatos.AgregarFila("Almacen", "idAlmacen", 21, "codigo_producto", "MED-01", "Stock", 8D)
        Assert.Equal(8D, Almacen_BL.ConsultarStockPorAlmacenPorCodigo(21, "MED-01"))
        ' Warehouse 22 has no stock row, and the expected result is 0D.
        Assert.Equal(0D, Almacen_BL.ConsultarStockPorAlmacenPorCodigo(22, "MED-01"))
        Dim BE As New Kardex_BE
        Dim IdKardex = Kardex_BL.Nuevo(BE)
        Assert.Same(BE, Kardex_BL.Obtener_Cabecera(IdKardex))

        BaseDatos.AgregarFila("ConsultasStock", "idcategoria", 6, "verStockPorAlmacen", True, "Almacen", "A1")
        BaseDatos.AgregarFila("ConsultasStock", "idcategoria", 6, "verStockPorAlmacen", False, "Almacen", "Todos")
        Dim Kardex = ConsultasStock_BL.bindCard("21", 6, Nothing, Nothing, Nothing, "", Definiciones.eTipoBusqueda.Inicio, Today, Today, "N", "MED-01", False, True)
        ' Of the two category 6 rows, only the one with verStockPorAlmacen = True comes back for
        ' these arguments, and Single fails if there are zero rows or more than one.
        Assert.Equal("A1", Kardex.Rows.Cast(Of DataRow).Single()("Almacen"))

        Assert.True(Zonificacion_BL.nuevaRuta("Ruta norte"))
        Assert.True(Zonificacion_BL.nuevaModulo("Modulo 1"))
        Dim Zonas = Zonificacion_BL.traerRutas()
        ' The route and the module are both looked up by their zona column in the table that
        ' traerRutas returns, so both inserts must be visible there.
        Assert.True(Zonificacion_BL.editarRuta(Zonas.Select("zona = 'Ruta norte'")(0)("Id"), "Ruta sur"))
        Assert.True(Zonificacion_BL.editarModulo(Zonas.Select("zona = 'Modulo 1'")(0)("Id"), "Modulo 2"))
        Assert.Single(Zonificacion_BL.traerRutas().Select("ruta = 'Ruta sur'"))
        ' The renames must show in the ruta column of traerRutas and in the modulo column of
        ' traerModulos.
        Assert.Single(Zonificacion_BL.traerModulos().Select("modulo = 'Modulo 2'"))
    End Sub

    <Fact>
    Public Sub Auditoria_de_costos_procesa_la_tabla()
        Dim TB As New DataTable
        TB.Columns.Add("marca")
        TB.Columns.Add("categoria")
        TB.Columns.Add("linea")
        TB.Rows.Add("TVZ", "CAMISAS", "VERANO")
        ' Two calls pass "S" and succeed: one with the table and one with Nothing. An empty clone
        ' with the same columns must return False.
        Assert.True(AuditoriaCosto_BL.Procesar_Costos(Today, Today, TB, "S"))
        Assert.True(AuditoriaCosto_BL.Procesar_Costos(Today, Today, Nothing, "S"))
        Assert.False(AuditoriaCosto_BL.Procesar_Costos(Today, Today, TB.Clone(), "S"))
        Assert.True(AuditoriaCosto_BL.Procesar_Costos(Today, Today, TB, "N"))
        Assert.Single(AuditoriaCosto_BL.GetProductoParaReprocesarCosto(Today, Today, "flag_automatico = 'S'").Rows)
        Assert.Single(AuditoriaCosto_BL.GetLogAuditoriaCostoEstadistica(Today, Today, "flag_automatico = 'S'").Tables(0).Rows)
        ' The store is read directly to check which columns were written.
        Dim Filas = BaseDatos.Tabla("AuditoriaCosto").Select("flag_automatico = 'S'")
        Assert.Single(Filas)
        ' Only one row is flagged 'S', and it carries the table's marca, categoria and linea, so
        ' the call with Nothing writes no such row.
        Assert.Equal({"TVZ", "CAMISAS", "VERANO"}, {Filas(0)("marca"), Filas(0)("categoria"), Filas(0)("linea")})
    End Sub

    ''' <summary>
    ''' Builds a quota table with five columns in the order shown, and each argument array becomes
    ''' one row in that order. Columns added without a type are String columns, so every value is
    ''' stored as text.
    ''' </summary>
    Private Shared Function Cuotas(ParamArray filas()() As Object) As DataTable
        Dim TB As New DataTable
        For Each Columna In {"Contribucion", "fecha", "idLocal", "Importe", "Codigo_Moneda"}
            TB.Columns.Add(Columna)
        Next
        For Each fila In filas
            TB.Rows.Add(fila)
        Next
        Return TB
    End Function

    <Fact>
    Public Sub Importar_cuotas_inserta_y_luego_actualiza()
        Dim Dia = New Date(2026, 3, 1)
        Assert.True(ReposicionesLocalCuota_BL.ProcesoImportacion(Cuotas({0.1D, Dia, 501, 1000D, "PEN"})))
        ' The first import inserts local 501 with 1000. The second brings 501 with 1500 and 502
        ' with 700.
        Assert.True(ReposicionesLocalCuota_BL.ProcesoImportacion(Cuotas({0.2D, Dia, 501, 1500D, "PEN"}, {0.3D, Dia, 502, 700D, "PEN"})))

        Dim Filas = ReposicionesLocalCuota_BL.Listar_Todos("IdLocal IN (501, 502)")
        ' Two rows in all means the second row for 501 replaced the first instead of adding one.
        Assert.Equal(2, Filas.Rows.Count)
        Assert.Equal(1500D, CDec(Filas.Select("IdLocal = 501")(0)("Importe")))
        Assert.Equal(700D, CDec(Filas.Select("IdLocal = 502")(0)("Importe")))
    End Sub

    <Fact>
    Public Sub Venta_registra_caja_y_cierre()
        Dim Movimiento As New Movimiento_Caja_Venta_BE
        Assert.True(Movimiento_Caja_Venta_BL.Nuevo(Movimiento))
        Dim Caja = Movimiento_Caja_Venta_BL.Listar_Todos("BCP", "191", Today, Today)
        ' The movement must appear in the list for that bank, account and date range, held by
        ' reference in the BE column.
        Assert.Contains(Caja.Rows.Cast(Of DataRow), Function(f) f("BE") Is Movimiento)

        Dim Cierre As New DataTable
        Assert.True(CierreCaja_BL.Nuevo(New CierreCaja_BE, Cierre, "S"))
        Assert.True(CierreCaja_BL.Actualizar(Today, 1, 2, "BCP", "191"))
        ' Existe must find the closing again with the same date, ids, bank and account that
        ' Actualizar used.
        Assert.Equal(1, CierreCaja_BL.Existe(Today, 1, 2, "BCP", "191").Rows.Count)
        Dim Detalle As New DDocumentoBE, Documentos As New DDocumentoBL
        ' Insert, read and delete each return the sequence of affected details, here just the one
        ' detail.
        Assert.Same(Detalle, Documentos.fnInsUpdDDocumento(Detalle).Single())
        Assert.Same(Detalle, Documentos.fnGetDDocumento(Detalle).Single())
        Assert.Same(Detalle, Documentos.fnDelDDocumento(Detalle).Single())
        ' After the delete, reading the same detail returns nothing.
        Assert.Empty(Documentos.fnGetDDocumento(Detalle))
        Dim Transaccion As New TransaccionAbierta
        ' The transaction passed in must come back as the same object.
        Assert.Same(Transaccion, New HDocumentoBL().fnInsUpdHDocumento(New HDocumentoBE, Transaccion))
        Assert.True(DocumentoVenta_BL.anular(9001, 1, 0, 0, "error", "N"))
        ' No document 9001 is created first, yet annulment must succeed and leave one detail row
        ' for that id.
        Assert.Equal(1, DocumentoVenta_BL.Listar_Todos_Detalles(9001).Rows.Count)
    End Sub

    ''' <summary>
    ''' A minimal DbTransaction with no connection and empty Commit and Rollback, used only as an
    ''' object whose identity is checked.
    ''' </summary>
    Private Class TransaccionAbierta
        Inherits Common.DbTransaction
        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel = IsolationLevel.ReadCommitted
        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection = Nothing
        Public Overrides Sub Commit()
        End Sub
        Public Overrides Sub Rollback()
        End Sub
    End Class
End Class
