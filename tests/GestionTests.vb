''' <summary>
''' Exercises several management business classes against the shared in-memory store. Most tests
''' create a record with objects or tables attached. They then read it back through a list method
''' and check that those objects sit by reference in the returned row. State changes such as
''' annulment or deletion must show in later reads. Deletions are called twice: the first call must
''' return True and the repeat False, because the row is gone.
''' </summary>
Public Class GestionTests

    <Fact>
    Public Sub Cheque_se_emite_con_su_movimiento_y_voucher()
        Dim Cheque As New Chequera_BE.DetalleBE, Movimiento As New Movimiento_Cuenta_Banco_BE, Voucher As New Voucher_BE
        ' The empty lists stand for the provisions and movements that a cheque can carry. The
        ' returned id is then used as an Id filter.
        Dim IdCheque = Chequera_BL.Nuevo_Detalles(Cheque, Movimiento, New List(Of Provision_BE.MovimientoBE), Voucher, New List(Of Provision_BE), New List(Of Documento_Transaccion_BE.MovimientoBE), New List(Of Movimiento_Cuenta_Banco_BE))
        Dim Fila = Chequera_BL.Listar_Todos_Detalles("Id = " & IdCheque).Rows(0)
        ' The bank movement and the voucher passed in are stored by reference in the BE_CtaBcoMov
        ' and Be_Vou columns.
        Assert.Same(Movimiento, Fila("BE_CtaBcoMov"))
        Assert.Same(Voucher, Fila("Be_Vou"))
        BaseDatos.AgregarFila("Chequera", "Codigo_Banco", "BCP", "Cuenta_Banco", "191", "Secuencia", 4)
        ' Elimina matches the seeded row on bank, account and sequence together.
        Assert.True(Chequera_BL.Elimina("BCP", "191", 4))
        Assert.False(Chequera_BL.Elimina("BCP", "191", 4))

        Dim Kardex As New Kardex_BE, Consignacion As New Kardex_BE
        For Each IdDocumento In {Documento_Transaccion_BL.Nuevo(New Documento_Transaccion_BE, Voucher, Kardex, Nothing, Consignacion),
                                 Documento_Transaccion_BL.Nuevo_Online(New Documento_Transaccion_BE, Voucher, Kardex, Nothing, Consignacion)}
            ' Both creation paths must keep the consignment Kardex object among the values of the
            ' header row.
            Assert.Contains(Consignacion, Documento_Transaccion_BL.Listar_Todos_Cabecera(Today, Today, "Id = " & IdDocumento).Rows(0).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub Cuenta_contable_se_agrega_y_cuenta()
        BaseDatos.AgregarFila("Plan_Contable", "Cuenta", "101101", "Descripcion", "Caja", "IdPlanContable", 2)
        Assert.Equal(1, Plan_Contable_BL.Contar_Registro("101101", 2))
        ' The description of the seeded account, "Caja", is what Obtener_Variable returns for that
        ' account and condition.
        Assert.Equal("Caja", Plan_Contable_BL.Obtener_Variable("101101", 2026, "IdPlanContable = 2"))
        Dim Libro As New Libro_Contable_BE
        Assert.True(Libro_Contable_BL.Nuevo(Libro))
        ' The new book must appear in the list with the object itself in its BE column.
        Assert.Contains(Libro_Contable_BL.Listar_Todos().Rows.Cast(Of DataRow), Function(f) f("BE") Is Libro)
    End Sub

    <Fact>
    Public Sub Orden_de_desarrollo_pasa_de_fase_y_se_anula()
        Assert.True(OrdenDesarrollo_BL.Nuevo(New OrdenDesarrollo_BE, New Foto_Produccion_BE))
        ' Nuevo returns only a Boolean, so the new order's id is fetched separately.
        Dim IdOd = OrdenDesarrollo_BL.Obtener_idod()
        Assert.True(New OrdenDesarrollo_BL().Actualizar_Fase(IdOd, 1, 3, 4, Today))
        Assert.True(OrdenDesarrollo_BL.Anula(IdOd, 5))
        ' One row must carry IdFase 3 from the phase change and IdAuditoria 5 from the annulment,
        ' so the audit id from the later call is the one kept.
        Assert.Equal(1, OrdenDesarrollo_BL.Listar_Todos_receta(IdOd).Select("IdFase = 3 AND IdAuditoria = 5").Length)
    End Sub

    <Fact>
    Public Sub Admision_se_registra_lista_y_elimina()
        Dim BE As New Admision_BE
        Assert.True(Admision_BL.Nuevo(BE) > 0)
        ' An empty search text with Inicio lists every admission, including the new one.
        Assert.Contains(Admision_BL.Listar_Todos("", Definiciones.eTipoBusqueda.Inicio).Rows.Cast(Of DataRow), Function(f) f("BE") Is BE)
        BaseDatos.AgregarFila("Admision", "Codigo_Admision", 40)
        Assert.True(Admision_BL.Elimina(40))
        Assert.False(Admision_BL.Elimina(40))
    End Sub

    <Fact>
    Public Sub Parametro_de_consignacion_guarda_marcas_y_categorias()
        Dim BL As New ConsignacionParametros_BL, Marcas As New DataTable
        Assert.True(BL.nuevo(New ConsignacionParametros_BE, Marcas, New DataTable))
        ' nuevo returns only a Boolean, so the new parameter is found as the highest Id.
        Dim Id = CInt(BL.traerTodos(Today, Today).Select("", "Id DESC")(0)("Id"))
        ' The brands table is kept by reference in the TBMarca column.
        Assert.Same(Marcas, BL.traerMarca(Id).Rows(0)("TBMarca"))
        Assert.True(BL.anula(Id, 1))
    End Sub

    <Fact>
    Public Sub Mesa_de_ayuda_relanza_el_error_de_datos()
        BaseDatos.AgregarFila("Help_Desk", "Cola", "ventas", "Estado", "P")
        Assert.Equal(1, Help_Desk_BL.Listar_Colas("Cola = 'ventas'").Rows.Count)
        ' "Cola =" is an incomplete expression, and the data layer's SyntaxErrorException must
        ' reach the caller unchanged.
        Assert.Throws(Of SyntaxErrorException)(Function() Help_Desk_BL.Listar_Colas("Cola ="))
    End Sub

    <Fact>
    Public Sub Colas_guardan_su_estado_de_ejecucion()
        Assert.True(RabbitMQ_BL.CambiarEjecucionColas("S"))
        ' "S" turns the queue state on and "N" turns it off, as read back by EstadoEjecucionColas.
        Assert.True(RabbitMQ_BL.EstadoEjecucionColas())
        Assert.True(RabbitMQ_BL.CambiarEjecucionColas("N"))
        Assert.False(RabbitMQ_BL.EstadoEjecucionColas())
    End Sub

    <Fact>
    Public Sub Analisis_de_ventas_filtra_por_nombre_de_argumento()
        BaseDatos.AgregarFila("VentasBI", "Canal", "B2B", "Importe", 120D)
        BaseDatos.AgregarFila("VentasBI", "Canal", "Tienda", "Importe", 80D)
        Assert.Equal(1, VentasBI_BL.DMVentasTXDB2B(Today, Today, "Canal = 'B2B'").Rows.Count)
        ' DMDetalle takes no condition, so both seeded rows come back.
        Assert.Equal(2, New VentasBI_BL().DMDetalle(Today, Today).Select("Importe > 0").Length)
    End Sub
End Class
