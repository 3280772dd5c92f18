Imports System.IO

Public Class ExcelTests
    ''' <summary>
    ''' The workbook is read from a Datos folder under the test output directory, so it must be
    ''' copied there with the build.
    ''' </summary>
    Private Shared ReadOnly Libro As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", "Inventario.xlsx")

    <Fact>
    Public Sub Libro_se_importa_sumando_codigos_repetidos()
        Dim Sumado = Excel_BL.ListarTodos(Libro)
        ' By default, rows that share a Codigo are merged with their Cantidad summed: the three
        ' rows read with "N" collapse to two codes.
        Assert.Equal(2, Sumado.Rows.Count)
        Assert.Equal(5D, CDec(Sumado.Select("Codigo = 'CAM-01'")(0)("Cantidad")))
        Assert.Equal("Pantalon negro", Sumado.Select("Codigo = 'PAN-01'")(0)("Descripcion"))

        ' Passing "N" returns the rows unmerged, with exactly these three columns in this order.
        Dim Filas = Excel_BL.ListarTodos(Libro, "N")
        Assert.Equal(3, Filas.Rows.Count)
        Assert.Equal({"Codigo", "Descripcion", "Cantidad"}, Filas.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
    End Sub

    <Fact>
    Public Sub Plantilla_llena_la_tabla_del_llamador()
        Dim TB As New DataTable
        ' The method must fill and return the caller's own table, not a new one.
        Assert.Same(TB, Excel_BL.ImportarPlantillaProd(Libro, TB, 1))
        Assert.Equal(3, TB.Rows.Count)
    End Sub

    <Fact>
    Public Sub Archivo_inexistente_llega_como_error()
        ' A missing workbook must surface as FileNotFoundException.
        Assert.Throws(Of FileNotFoundException)(Function() Excel_BL.MotorPromocionesDNI(Path.Combine(Path.GetTempPath(), "no_existe.xlsx")))
    End Sub
End Class
