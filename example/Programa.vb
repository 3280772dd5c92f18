' Uses the library the way a screen does: a user signs in, a permission is checked, currencies
' are listed and products are searched by code and by text.
Module Programa
    Sub Main()
        ' The value AgregarFila returns is stored as IdUsuario in the Seguridad row below, which
        ' ties that permission to this user.
        Dim IdUsuario = BaseDatos.AgregarFila("Usuario", "Usuario", "caja1", "Clave", "1234")
        BaseDatos.AgregarFila("Seguridad", "IdUsuario", IdUsuario, "Permiso", "Man_Cliente_Punto_Venta")
        BaseDatos.AgregarFila("Moneda", "codigo_moneda", "PEN", "Descripcion", "Soles")
        BaseDatos.AgregarFila("Moneda", "codigo_moneda", "USD", "Descripcion", "Dolares")
        BaseDatos.AgregarFila("Producto", "Codigo", "CAM-01", "Descripcion", "Camisa azul", "Activo", True)
        BaseDatos.AgregarFila("Producto", "Codigo", "PAN-01", "Descripcion", "Pantalon negro", "Activo", True)

        ' Verificar's result is only tested against Nothing, so any non-Nothing return counts as a
        ' successful sign-in.
        Console.WriteLine("Sign-in caja1/1234: " & If(UsuarioBL.Verificar("caja1", "1234") IsNot Nothing, "ok", "refused"))
        ' Only Man_Cliente_Punto_Venta was granted above, so these two lines show a granted
        ' permission and one that was never granted.
        Console.WriteLine("Man_Cliente_Punto_Venta: " & Seguridad_BL.Man_Cliente_Punto_Venta())
        Console.WriteLine("Man_Cliente_Finanzas: " & Seguridad_BL.Man_Cliente_Finanzas())
        ' Each row is read by the same column names that were used when the currencies were added.
        For Each fila As DataRow In New Moneda_BL().traerMonedas().Rows
            Console.WriteLine("Currency: " & fila("codigo_moneda").ToString() & " " & fila("Descripcion").ToString())
        Next
        ' The text search below leaves out the last two arguments, so the language requires them
        ' to be optional.
        Dim PorCodigo = Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "PAN-01", Nothing, False)
        Console.WriteLine("Code PAN-01: " & PorCodigo.Valor)
        Dim PorTexto = Busqueda_BL.Buscar(Definiciones.eBusqueda.Producto, "Cami")
        Console.WriteLine("Text 'Cami': " & PorTexto.ValorCodigo & " " & PorTexto.Valor)
    End Sub
End Module
