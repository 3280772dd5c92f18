''' <summary>
''' Checks branch registration through Sucursal_BL, and currency and parameter reads through
''' Moneda_BL and Parametro_BL, against the shared in-memory store.
''' </summary>
Public Class EmpresaTests

    <Fact>
    Public Sub Sucursal_se_registra_lista_lee_y_elimina()
        Dim BL As New Sucursal_BL, BE As New Sucursal_BE, Marcas As New DataTable
        Assert.True(BL.nuevo(BE, Marcas, New Sucursal_BE.Sucursales_Ubicacion_BE, New DataTable, New DataTable))
        ' nuevo returns only a Boolean, so the new branch is found by taking the highest Id.
        Dim IdSucursal = CInt(BL.traerTodos().Select("", "Id DESC")(0)("Id"))

        Assert.Same(BE, BL.traerPorID(IdSucursal))
        ' The brands table passed to nuevo is kept by reference in the TBMarcas column.
        Assert.Same(Marcas, BL.TraerMarcas(IdSucursal).Rows(0)("TBMarcas"))
        Assert.True(BL.eliminar(IdSucursal))
        ' A second delete of the same id finds nothing and must return False.
        Assert.False(BL.eliminar(IdSucursal))
    End Sub

    <Fact>
    Public Sub Monedas_y_parametros_se_leen_del_catalogo()
        BaseDatos.AgregarFila("Moneda", "codigo_moneda", "PEN", "Descripcion", "Soles")
        BaseDatos.AgregarFila("Moneda", "codigo_moneda", "USD", "Descripcion", "Dolares")
        BaseDatos.AgregarFila("Parametro", "Anio", 2026, "Mes", 12, "Valor", 18D, "Variable", "IGV")
        BaseDatos.AgregarFila("Parametro", "Anio", 2026, "Mes", 12, "Valor", 4D, "Variable", "ISC")

        Dim Monedas = New Moneda_BL().traerMonedas()
        ' Assert.Equal on arrays compares order, so the currencies must come back in insertion
        ' order.
        Assert.Equal({"PEN", "USD"}, Monedas.Select().Select(Function(f) f("codigo_moneda").ToString()).ToArray())
        Assert.Equal(18D, Parametro_BL.Obtener_Variable(2026, 12, "Variable = 'IGV'"))
        Assert.Equal(4D, Parametro_BL.Obtener_Variable(2026, 12, "Variable = 'ISC'"))
        ' Year 2025 has no parameter row, so the expected value is 0D.
        Assert.Equal(0D, Parametro_BL.Obtener_Variable(2025, 12, "Variable = 'IGV'"))
    End Sub
End Class
