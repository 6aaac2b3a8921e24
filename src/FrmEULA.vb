Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' Shows the agreement text and prints it over as many pages as it needs. The Print click handler
''' wraps the text box contents in the shared reader field, then opens the print dialog. Each
''' PrintPage event takes lines from that reader and draws them, so the reader must be set up before
''' Print is called. Accept closes the active form.
''' </summary>
Public Class FrmEULA

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form.ActiveForm.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            PrintDialog1.Document = PrintDocument1
            Dim stringforprinting As String
            stringforprinting = (RichTextBox1.Text)
            reader = New StringReader(stringforprinting)
            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbInformation, "Matrix+")
        End Try
    End Sub
    ''' <summary>
    ''' Shared between the click handler and PrintPage; its read position carries over between
    ''' PrintPage calls, so each page starts after the previous page's lines.
    ''' </summary>
    Dim reader As StringReader

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim linesPerPage As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = e.MarginBounds.Top
        Dim line As String = Nothing
        Dim printFont As Font = RichTextBox1.Font
        Dim brush As SolidBrush = New SolidBrush(Color.Black)
        Dim yPos As Single = 0
        Try
            ' Lines that fit between the margins; for example, a margin height of 900 with a font
            ' height of 15 gives 60.
            linesPerPage = e.MarginBounds.Height / printFont.GetHeight(e.Graphics)
            line = reader.ReadLine()
            While count < linesPerPage And Nothing IsNot line
                yPos = (topMargin + (count * printFont.GetHeight(e.Graphics)))
                e.Graphics.DrawString(line, printFont, brush, leftMargin, yPos, New StringFormat())
                count += 1
                If count < linesPerPage Then line = reader.ReadLine()
            End While
            ' Leftover text makes PrintDocument raise PrintPage again for the next page.
            If reader.Peek() <> -1 Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
            brush.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbInformation, "Matrix+")
        End Try
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' Closes whichever form is active at the moment, not necessarily this dialog.
        Form.ActiveForm.Close()
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            PrintDialog1.Document = PrintDocument1
            Dim stringforprinting As String
            stringforprinting = (RichTextBox1.Text)
            ' A new reader on every click, so each print starts again from the first line.
            reader = New StringReader(stringforprinting)
            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbInformation, "Matrix+")
        End Try
    End Sub
End Class
