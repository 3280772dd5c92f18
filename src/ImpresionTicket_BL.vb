' Prints a text file to the default printer, line by line, in a small Consolas font.
' ImprimirTicket calls Imprimir, which opens the file into the streamToPrint field, attaches a
' PrintPage handler and calls Print. The handler then reads from that stream until the page fills
' or the file ends. streamToPrint and printFont are state shared with the handler, so both must be
' set before Print runs. Errors appear in a message box rather than being returned.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Drawing.Printing
Imports System.Drawing.Font
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Configuration
Public Class ImpresionTicket_BL
    Private PrintString As String
    Private PrintPageSettings As New PageSettings()

    Public printFont As Font
    Public streamToPrint As StreamReader
    Public Documento As String
    Public CadConexion As String

    ''' <summary>
    ''' Always returns Nothing. The DataTable return type carries no data, and print errors never
    ''' reach the caller because Imprimir shows them itself.
    ''' </summary>
    Public Function ImprimirTicket(ByVal rutaArchivo As String, ByVal nroDocumento As String, Optional IsTermica As String = "0") As DataTable


        Imprimir(rutaArchivo, nroDocumento, IsTermica)
        Return Nothing

    End Function
    Private Sub Imprimir(ByVal rutaArchivo As String, ByVal nroDocumento As String, Optional IsTermica As String = "0")
        Try
            Dim ajustesPredeterminados As New PrinterSettings
            Try
                Me.printFont = New Font("consolas", 7.8)
                Dim printDoc As New PrintDocument()
                Dim impresora As String

                Me.streamToPrint = New StreamReader(rutaArchivo)
                Me.Documento = nroDocumento
                impresora = ajustesPredeterminados.PrinterName
                printDoc.PrinterSettings.PrinterName = impresora

                If IsTermica = "1" Then
                    AddHandler printDoc.PrintPage, AddressOf pd_PrintPage2
                Else
                    AddHandler printDoc.PrintPage, AddressOf pd_PrintPage2
                End If

                printDoc.Print()
                printDoc.Dispose()
                Me.printFont.Dispose()

            Finally
                ' Runs even if printing throws, so the file handle is released before the outer
                ' Catch shows the message.
                If Me.streamToPrint IsNot Nothing Then Me.streamToPrint.Close()
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub pd_PrintPage2(ByVal [sender] As Object, ByVal ev As PrintPageEventArgs)
        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = 20
        Dim line As String = Nothing

        ' Calculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)

        ' Print each line of the file.
        While count < linesPerPage
            ' linesPerPage is a Single, so a fractional value lets one extra line through. For
            ' example, a 1000-unit margin height over a 12.3 line height gives about 81.3, so
            ' count runs from 0 to 81 and 82 lines are drawn.
            line = Me.streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            ' Each line sits one font height below the previous one, starting 20 units from the
            ' top. With a 10-unit line height, the third line (count 2) lands at 20 + 2*10 = 40.
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))
            ev.Graphics.DrawString(line, printFont, Brushes.Black, 10, yPos, New StringFormat())
            count += 1
        End While

        ' If more lines exist, print another page.
        If line IsNot Nothing Then
            ' line is non-Nothing only when the loop stopped because the page was full, so the
            ' next PrintPage call continues from the same stream position.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' Works like pd_PrintPage2, but also loads a bitmap named after Documento from the folder in
    ''' the PDF app setting. On the last page it draws that bitmap at the final text line's y
    ''' position, enlarged by 80 units in each direction.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal [sender] As Object, ByVal ev As PrintPageEventArgs)
        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = 20
        Dim line As String = Nothing

        Dim printImagen As System.Drawing.Image
        Dim rutaarchivo As String = ConfigurationSettings.AppSettings("PDF").ToString.Trim
        Dim rutaImg As String = rutaarchivo & "\\" & Me.Documento & ".bmp"
        printImagen = System.Drawing.Image.FromFile(rutaImg)

        ' Calculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)

        ' Print each line of the file.
        While count < linesPerPage
            line = Me.streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))
            ev.Graphics.DrawString(line, printFont, Brushes.Black, 10, yPos, New StringFormat())
            count += 1
        End While

        ' If more lines exist, print another page.
        If line IsNot Nothing Then
            ev.HasMorePages = True
        Else
            ev.Graphics.DrawImage(printImagen, 30, yPos, CSng(printImagen.Width + 80), CSng(printImagen.Height + 80))
            ev.HasMorePages = False
        End If
    End Sub

End Class
