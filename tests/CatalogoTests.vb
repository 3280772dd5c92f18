''' <summary>
''' Checks create-and-read round trips for catalogue business classes against the shared in-memory
''' store. Objects passed to the create methods come back as the same instances. Counts and lookups
''' honour every key argument. Unknown keys give an empty result, such as Nothing or 0, instead of
''' an exception.
''' </summary>
Public Class CatalogoTests

    <Fact>
    Public Sub Persona_se_registra_cuenta_y_lee()
        Dim BE As New Persona_BE
        Dim IdPersona = Persona_BL.Nuevo(BE, 1)
        ' Assert.Same requires the stored object itself, not a copy.
        Assert.Same(BE, Persona_BL.Obtener(IdPersona))
        Assert.Equal(1, Persona_BL.Contar_Registro(IdPersona, 1))
        ' The same id with a second argument of 2 counts nothing, so that argument takes part in
        ' the match.
        Assert.Equal(0, Persona_BL.Contar_Registro(IdPersona, 2))

        Dim V1 As New Vendedor_BE, V2 As New Vendedor_BE
        Dim Codigo1 = Vendedor_BL.Nuevo(V1, False), Codigo2 = Vendedor_BL.Nuevo(V2, False)
        Assert.Same(V1, Vendedor_BL.Obtener(Codigo1))
        Assert.Same(V2, Vendedor_BL.Obtener(Codigo2))
        ' Code 9999 was never created. The test only asks that neither stored seller comes back.
        Dim Ninguno = Vendedor_BL.Obtener(9999)
        Assert.NotSame(V1, Ninguno)
        Assert.NotSame(V2, Ninguno)
    End Sub

    <Fact>
    Public Sub Productos_se_crean_listan_leen_y_actualizan()
        BaseDatos.AgregarFila("Producto", "Codigo_Producto", "MED-01", "codigo_barra", "7750001")
        BaseDatos.AgregarFila("Producto", "Codigo_Producto", "MED-02", "codigo_barra", "7750002")
        ' Only the two seeded rows match the MED- prefix.
        Assert.Equal(2, Producto_BL.Listar_Todos_Json("Codigo_Producto LIKE 'MED-%'").Rows.Count)
        Assert.Equal("MED-02", Producto_BL.buscarBarra("7750002"))

        Dim BE As New Producto_BE
        Assert.True(Producto_BL.Nuevo(BE))
        Assert.True(Producto_BL.Actualiza(BE))
        ' The count stays 2 after Nuevo and Actualiza, so the inserted product does not match the
        ' MED- filter.
        Assert.Equal(2, Producto_BL.Listar_Todos_Json("Codigo_Producto LIKE 'MED-%'").Rows.Count)
        Assert.Null(Producto_BL.buscarBarra("7750009"))
    End Sub

    <Fact>
    Public Sub Vale_se_crea_encuentra_y_anula()
        Dim BL As New ValesConsumo_BL, BE As New ValesConsumo_BE
        ' nuevo is called on the class, while the other vale methods are called on the instance
        ' BL.
        Dim IdVale = ValesConsumo_BL.nuevo(BE)
        Assert.Same(BE, BL.traerPorID(IdVale))
        Assert.True(BL.anula(IdVale, 7))
        ' The audit id 7 passed to anula must be stored on the vale, so filtering by it finds that
        ' row.
        Assert.Equal(1, BL.traerTodos(Today, Today, "idauditoria = 7").Rows.Count)
        Assert.True(BL.eliminar(IdVale))
        ' After eliminar, traerPorID must no longer return the stored object.
        Assert.NotSame(BE, BL.traerPorID(IdVale))
        Assert.True(TipoPrecio_BL.nuevo(New TipoPrecio_BE))
    End Sub

    <Fact>
    Public Sub Lista_de_precios_devuelve_sus_precios()
        BaseDatos.AgregarFila("ListaPrecio", "Codigo_Lista", 3, "Codigo_Producto", "MED-01", "tipo_precio", "V", "Precio", 12.5D)
        BaseDatos.AgregarFila("ListaPrecio", "Codigo_Lista", 3, "Codigo_Producto", "MED-02", "tipo_precio", "V", "Precio", 15D)
        Assert.Equal(12.5D, ListaPrecio_BL.Obtener_Precio_MN(3, "MED-01", "V"))
        Assert.Equal(15D, ListaPrecio_BL.Obtener_Precio_MN(3, "MED-02", "V"))
        ' List 4 has no prices, and the expected result is 0D, not an exception.
        Assert.Equal(0D, ListaPrecio_BL.Obtener_Precio_MN(4, "MED-02", "V"))
        BaseDatos.AgregarFila("ListaPrecio", "idlista", 8, "idprecio", 2, "Codigo_Producto", "MED-01")
        BaseDatos.AgregarFila("ListaPrecio", "idlista", 8, "idprecio", 2, "Codigo_Producto", "MED-02")
        ' These rows use other columns in the same table. Only the row for MED-02 among list 8 and
        ' price 2 satisfies the extra condition.
        Assert.Single(ListaPrecio_BL.traerListaPreciosDetalleItem(8, 2, "Codigo_Producto = 'MED-02'").Rows)
    End Sub
End Class
