' Stand-in for the data tier: the search catalogue. Each kind searches the table of the same name,
' whose rows carry Codigo, Descripcion and Activo; the base condition keeps the active ones.
Public Class Busqueda_DAO

    Public Shared Function CargarBE(Tipo As Definiciones.eBusqueda) As Busqueda_BE
        Return New Busqueda_BE With {.Tabla = Tipo.ToString(), .Condicion = "Activo = True", .TipoCodigoInteger = (Tipo = Definiciones.eBusqueda.Persona)}
    End Function

    Public Shared Function BuscarCodigo(BE As Busqueda_BE) As Busqueda_BE
        Return Encontrar(BE, Filas(BE).FirstOrDefault(Function(f) f("Codigo").ToString() = BE.Valor))
    End Function

    Public Shared Function BuscarBE(BE As Busqueda_BE) As Busqueda_BE
        Return Encontrar(BE, Filas(BE).FirstOrDefault(Function(f) PorTexto(f, BE.Valor)))
    End Function

    Public Shared Function Ubicar(BE As Busqueda_BE) As Busqueda_BE
        Return Encontrar(BE, Filas(BE).FirstOrDefault(Function(f) f("Codigo").ToString() = BE.ValorCodigo))
    End Function

    Public Shared Function Buscar(BE As Busqueda_BE) As DataTable
        Return BaseDatos.Copia(BaseDatos.Tabla(BE.Tabla), Filas(BE).Where(Function(f) PorTexto(f, BE.Valor)))
    End Function

    Public Shared Function Buscar_Todo(BE As Busqueda_BE) As DataTable
        Return BaseDatos.Copia(BaseDatos.Tabla(BE.Tabla), Filas(BE))
    End Function

    Private Shared Function Filas(BE As Busqueda_BE) As DataRow()
        Return BaseDatos.Tabla(BE.Tabla).Select(BE.Condicion)
    End Function

    Private Shared Function PorTexto(fila As DataRow, valor As String) As Boolean
        Return fila("Descripcion").ToString().StartsWith(If(valor, ""), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function Encontrar(BE As Busqueda_BE, fila As DataRow) As Busqueda_BE
        BE.Encontrado = fila IsNot Nothing
        If BE.Encontrado Then
            BE.ValorCodigo = fila("Codigo").ToString()
            BE.Valor = fila("Descripcion").ToString()
        End If
        Return BE
    End Function
End Class
