' Stand-in for the data tier: Excel_DAO reads the workbook itself with ExcelDataReader in place of OleDb and the
' Office engine: the first sheet, its first row as column names, one DataTable row for each further row.
Public Class Excel_DAO

    Public Shared Function ConsignacionTortevex(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function DetalleProductos(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function DMVentasEditImportar(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function DMVentasImportar(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function GeneraDocMasivosImportar(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionDistribucionUnidades(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionEtiquetas(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionLocalProducto(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionParametrosTRF(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionProducto(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionTelasSylelix(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function ImportacionTomaInventario(NombreArchivo As String, flag_suma_cantidades As String) As DataTable
        Return Sumar(Hoja(NombreArchivo), flag_suma_cantidades)
    End Function

    Public Shared Function importacionTransferencias(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importacionTransferencias2(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function ImportarAtributo(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importarBA(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importarFactorImportacionProveedor(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function ImportarPlantillaProd(NombreArchivo As String, TB As DataTable, TipoCarga As Integer) As DataTable
        TB.Merge(Hoja(NombreArchivo), False, MissingSchemaAction.Add)
        Return TB
    End Function

    Public Shared Function ImportarPlantillaProductoVTEX(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function ImportarPlantillaTXD(NombreArchivo As String, tipo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importarReposicionesLocalCuota(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importarSuministros(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function importarVentas(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function ListarTodos(NombreArchivo As String, flag_suma_cantidades As String) As DataTable
        Return Sumar(Hoja(NombreArchivo), flag_suma_cantidades)
    End Function

    Public Shared Function MotorPromocionesDNI(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function MotorPromocionesProducto(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function MotorPromocionesProductoCombos(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function pedidosTortevex(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Public Shared Function skuClientes(NombreArchivo As String) As DataTable
        Return Hoja(NombreArchivo)
    End Function

    Private Shared Function Hoja(NombreArchivo As String) As DataTable
        Dim TB As New DataTable
        Using archivo = IO.File.OpenRead(NombreArchivo), lector = ExcelDataReader.ExcelReaderFactory.CreateReader(archivo)
            If lector.Read() Then
                For i = 0 To lector.FieldCount - 1
                    TB.Columns.Add(Convert.ToString(lector.GetValue(i)))
                Next
            End If
            While lector.Read()
                Dim fila = TB.NewRow()
                For i = 0 To TB.Columns.Count - 1
                    fila(i) = If(lector.GetValue(i), DBNull.Value)
                Next
                TB.Rows.Add(fila)
            End While
        End Using
        Return TB
    End Function

    ''' <summary>With "S", rows that repeat a code (first column) become one, their Cantidad added up.</summary>
    Private Shared Function Sumar(TB As DataTable, flag_suma_cantidades As String) As DataTable
        If flag_suma_cantidades <> "S" OrElse Not TB.Columns.Contains("Cantidad") Then Return TB
        Dim resultado = TB.Clone()
        For Each fila As DataRow In TB.Rows
            Dim previa = resultado.Rows.Cast(Of DataRow).FirstOrDefault(Function(f) f(0).Equals(fila(0)))
            If previa Is Nothing Then
                resultado.ImportRow(fila)
            Else
                previa("Cantidad") = CDec(previa("Cantidad")) + CDec(fila("Cantidad"))
            End If
        Next
        Return resultado
    End Function
End Class
