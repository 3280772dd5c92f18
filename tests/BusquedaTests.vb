''' <summary>
''' Exercises Busqueda_BL against Persona and Producto rows seeded once in the shared constructor.
''' Buscar takes a value, an optional extra condition and a flag, and reports whether a row was
''' found, its code and its description. A numeric value that is not a code falls back to a search
''' on the description text. Filtrar returns matching rows, either by prefix or by content. Ubicar
''' finds a row by its code. Rows with Activo = False are left out unless the flag is True, and any
''' extra condition is ANDed to the active-row condition.
''' </summary>
Public Class BusquedaTests

    Shared Sub New()
        ' Ramos Ana is inactive, so searches limited to active rows skip her. Code 7, whose
        ' description begins with "105", lets the numeric-code fallback to text be tested.
        BaseDatos.AgregarFila("Persona", "Codigo", 101, "Descripcion", "Ramirez Luis", "Activo", True, "Zona", "Norte")
        BaseDatos.AgregarFila("Persona", "Codigo", 102, "Descripcion", "Ramos Eva", "Activo", True, "Zona", "Sur")
        BaseDatos.AgregarFila("Persona", "Codigo", 103, "Descripcion", "Ramos Ana", "Activo", False, "Zona", "Sur")
        BaseDatos.AgregarFila("Persona", "Codigo", 7, "Descripcion", "105 Comercial", "Activo", True, "Zona", "Sur")
        BaseDatos.AgregarFila("Producto", "Codigo", "CAM-01", "Descripcion", "Camisa azul", "Activo", True, "Zona", "Norte")
        BaseDatos.AgregarFila("Producto", "Codigo", "PAN-01", "Descripcion", "Pantalon negro", "Activo", True, "Zona", "Sur")
    End Sub

    <Fact>
    Public Sub Busca_por_codigo_y_por_texto()
        Dim BE = Busqueda_BL.Buscar(Definiciones.eBusqueda.Persona, "102", Nothing, False)
        Assert.True(BE.Encontrado)
        Assert.Equal("Ramos Eva", BE.Valor)
        ' An empty string as the extra condition must act the same as Nothing.
        Assert.True(Busqueda_BL.Buscar(Definiciones.eBusqueda.Persona, "102", "", False).Encontrado)

        BE = Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "Pantal")
        Assert.Equal("PAN-01", BE.ValorCodigo)
    End Sub

    <Fact>
    Public Sub Codigo_entero_no_hallado_busca_por_texto()
        ' No Persona has Codigo 105, so the text fallback finds "105 Comercial" and returns its
        ' code "7". Adding Zona = 'Norte' rules that row out, since its zone is Sur. The condition
        ' then reads as the active-row test ANDed with the caller's condition.
        Assert.Equal("7", Busqueda_BL.Buscar(Definiciones.eBusqueda.Persona, "105", Nothing, False).ValorCodigo)
        Dim BE = Busqueda_BL.Buscar(Definiciones.eBusqueda.Persona, "105", "Zona = 'Norte'", False)
        Assert.False(BE.Encontrado)
        Assert.Equal("Activo = True AND Zona = 'Norte'", BE.Condicion)
    End Sub

    <Fact>
    Public Sub Valor_no_numerico_busca_por_texto()
        Dim BE = Busqueda_BL.Buscar(Definiciones.eBusqueda.Persona, "Ramos", Nothing, False)
        ' "Ramos" matches 102 and 103, but 103 is inactive, so with the flag False only 102
        ' qualifies.
        Assert.Equal("102", BE.ValorCodigo)
        Assert.False(Busqueda_BL.Buscar(Definiciones.eBusqueda.Persona, "Zapata", Nothing, False).Encontrado)
    End Sub

    <Fact>
    Public Sub Codigo_de_texto_no_hallado()
        Assert.True(Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "CAM-01", Nothing, False).Encontrado)
        Assert.Equal("PAN-01", Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "P", "Zona = 'Sur'", False).ValorCodigo)
        ' With the flag True, "Camisa" is not found, while "Cam" with the flag False finds the
        ' same product by its description.
        Assert.False(Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "Camisa", Nothing, True).Encontrado)
        Assert.Equal("Camisa azul", Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "Cam", Nothing, False).Valor)
    End Sub

    <Fact>
    Public Sub Filtrar_y_ubicar()
        ' The prefix "Ram" matches 101, 102 and 103. The flag False drops the inactive 103, giving
        ' 2; the flag True keeps it, giving 3.
        Assert.Equal(2, Busqueda_BL.Filtrar(Definiciones.eBusqueda.Persona, "Ram", Definiciones.eTipoBusqueda.Inicio, Nothing, False).Rows.Count)
        Assert.Equal(3, Busqueda_BL.Filtrar(Definiciones.eBusqueda.Persona, "Ram", Definiciones.eTipoBusqueda.Inicio, Nothing, True).Rows.Count)
        Assert.Equal(2, Busqueda_BL.Filtrar(Definiciones.eBusqueda.Persona, "Ram", Definiciones.eTipoBusqueda.Inicio, "", False).Rows.Count)
        ' Content search for "Ram" in zone Sur leaves only Ramos Eva: Ramirez Luis is in Norte and
        ' Ramos Ana is inactive.
        Assert.Equal(1, Busqueda_BL.Filtrar(Definiciones.eBusqueda.Persona, "Ram", Definiciones.eTipoBusqueda.Contenido, "Zona = 'Sur'", False).Rows.Count)
        Assert.Equal("Ramirez Luis", Busqueda_BL.Ubicar(Definiciones.eBusqueda.Persona, "101").Valor)
    End Sub

    <Fact>
    Public Sub Un_filtro_invalido_llega_al_llamador()
        ' A condition that names an unknown column must reach the caller as the DataTable
        ' EvaluateException, not as an empty result.
        Assert.Throws(Of EvaluateException)(Function() Busqueda_BL.Filtrar(Definiciones.eBusqueda.Producto, "C", Definiciones.eTipoBusqueda.Inicio, "NoExiste = 1", False))
        Assert.Throws(Of EvaluateException)(Function() Empresa_BL.Obtener_Variable("Columna_Inexistente > 0"))
    End Sub
End Class
