Imports System.IO

Public Class TicketTests

    ''' <summary>
    ''' Writes the lines to a temp file and prints it, then polls the user's PDF folder for the new
    ''' file: 60 tries of 500 ms, about 30 seconds, before a TimeoutException.
    ''' </summary>
    Private Shared Function Imprimir(lineas As IEnumerable(Of String)) As String
        Dim Carpeta = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(Carpeta)
        ' The snapshot taken before printing lets Except pick out only the file this print made.
        Dim Antes = Directory.GetFiles(Carpeta, "*.pdf")
        Dim Ruta = Path.GetTempFileName()
        File.WriteAllLines(Ruta, lineas)

        Assert.Null(New ImpresionTicket_BL().ImprimirTicket(Ruta, "B001-15"))
        For Intento = 1 To 60
            Dim Nuevos = Directory.GetFiles(Carpeta, "*.pdf").Except(Antes).ToList()
            ' Waits for exactly one new, non-empty file, then sleeps once more so the writer can
            ' finish.
            If Nuevos.Count = 1 AndAlso New FileInfo(Nuevos(0)).Length > 0 Then
                Threading.Thread.Sleep(500)
                Return Nuevos(0)
            End If
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException("No PDF came out of the printer queue.")
    End Function

    Private Shared Function Texto(pdf As String, ParamArray opciones() As String) As String
        ' The "-" argument makes pdftotext write the text to standard output, which is read here.
        Dim Proceso = Process.Start(New ProcessStartInfo("pdftotext", String.Join(" ", opciones) & " """ & pdf & """ -") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        Dim Salida = Proceso.StandardOutput.ReadToEnd()
        ' Reading the whole output before WaitForExit keeps a full pipe from blocking the process.
        Proceso.WaitForExit()
        Return Salida
    End Function

    <Fact>
    Public Sub Ticket_impreso_sale_en_pdf_con_sus_lineas()
        Dim Pdf = Imprimir({"TIENDA CENTRAL", "1 x CAMISA AZUL   59.90", "TOTAL S/         59.90"})
        Dim Leido = Texto(Pdf)
        Assert.Contains("TIENDA CENTRAL", Leido)
        Assert.Contains("CAMISA AZUL", Leido)
        Assert.Contains("59.90", Leido)
    End Sub

    <Fact>
    Public Sub Ticket_mas_largo_que_una_pagina_ocupa_varias()
        Dim Pdf = Imprimir(Enumerable.Range(1, 400).Select(Function(i) "LINEA " & i))
        Dim Leido = Texto(Pdf)
        ' The trailing line feed keeps "LINEA 10" through "LINEA 199" from matching.
        Assert.Contains("LINEA 1" & vbLf, Leido)
        Assert.Contains("LINEA 400", Leido)
        ' pdftotext puts a form feed between pages, so one before a line shows a page break.
        Assert.Contains(vbFormFeed & "LINEA", Leido)
    End Sub
End Class
