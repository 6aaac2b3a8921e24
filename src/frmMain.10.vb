Imports System.IO
Imports System.Resources
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the interface to Spanish and resets the working case. language holds the code that
    ''' showHelp and the settings tab match on, and parameterLanguage is built from it, so here it
    ''' becomes "parameterDescSPA". Both lists are emptied and the case is reset through
    ''' MnuItemNew_Click before the numeric sort runs, so no selection or principle display from the
    ''' previous language remains.
    ''' </summary>
    Private Sub MnuItemSpanish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemSpanish.Click
        Try
            language = "SPA"
            parameterLanguage = "parameterDesc" & language
            ApplyLocale("es")
            markLanguage(sender)

            lstImproving.Items.Clear()
            lstStopping.Items.Clear()

            ClearShockwaves()

            MnuItemNew_Click(sender, e)
            MnuItemSortNumerically.PerformClick()

            ' Setting the window to Normal and then back to Maximized changes the window state
            ' twice. This raises Resize, so frmMain_Resize re-sorts the lists and moves the
            ' top-right buttons for the new layout.
            WindowState = FormWindowState.Normal
            WindowState = FormWindowState.Maximized

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the current case as one pipe-separated line to a .mtx file the user picks. Industry
    ''' always goes first because MnuItemOpen reads field 0 to choose the industry. Each field is
    ''' followed by a pipe, so the line ends with one.
    ''' </summary>
    Private Sub MnuItemSaveResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemSaveResults.Click
        Try
            Dim sPrinciples As String
            Dim intStopping As String
            Dim intImproving As String

            Dim saveDialog As New SaveFileDialog
            saveDialog.InitialDirectory = My.Application.Info.DirectoryPath
            saveDialog.Filter = "Matrix_ Files (*.mtx)|*.mtx"
            saveDialog.FilterIndex = 1
            saveDialog.RestoreDirectory = True

            If saveDialog.ShowDialog() = DialogResult.OK Then

                ' fileName is a form-level field, so after a save it holds the path of the last
                ' case written; MnuItemOpen sets the same field.
                fileName = saveDialog.FileName
                intImproving = getProvList().TrimEnd(","c)
                intStopping = getStopList().TrimEnd(","c)

                If lstStopping.SelectedItems.Count > 0 And lstImproving.SelectedItems.Count = 0 Then
                    sPrinciples = Industry & "|" & intImproving & "|" & intStopping & "|"
                ElseIf lstStopping.SelectedItems.Count > 0 And lstImproving.SelectedItems.Count > 0 Then
                    sPrinciples = Industry & "|" & intImproving & "|" & intStopping & "|"
                ElseIf lstImproving.SelectedItems.Count > 0 And lstStopping.SelectedItems.Count = 0 Then
                    sPrinciples = Industry & "|" & intImproving & "|" & intStopping & "|"
                Else
                    ' With nothing selected in either list, both selection fields are written
                    ' empty, giving a line such as "-BM|||".
                    sPrinciples = Industry & "|" & "" & "|" & "" & "|"
                End If

                ' FileMode.Create replaces an existing file of the same name, so saving over a
                ' case discards its old contents.
                Dim saveFile As New FileStream(saveDialog.FileName, FileMode.Create, FileAccess.Write)
                Dim write As New StreamWriter(saveFile)
                write.WriteLine(sPrinciples)
                MessageBox.Show("Case successfully saved in file: " & saveDialog.FileName, "Case saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' The writer is closed only after the confirmation box is dismissed, and closing
                ' it also closes saveFile underneath.
                write.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("Failed to save casefile due to " & ex.ToString, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reads a .mtx case file and replays it. The industry field picks the industry mode, the next
    ''' fields reselect parameters, and the analysis is rerun. Only the last line of the file is
    ''' kept, and its fields are consumed by a small state machine held in the Opened counter.
    ''' </summary>
    Private Sub MnuItemOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemOpen.Click
        Try
            Dim vString As String = Nothing
            ' Opened is Static, so its value persists across calls; each file's fields start
            ' from 1. A value of 1 means the improving field is next, 2 means the stopping field
            ' is next, and 3 triggers the analysis and resets the counter to 1.
            Static Opened As Integer = 1
            Dim i As Integer
            Dim sArray() As String
            Dim y As String
            Dim imp, stp As Integer
            Dim sArrayData As New ArrayList

            Dim openDialog As New OpenFileDialog
            openDialog.InitialDirectory = My.Application.Info.DirectoryPath
            openDialog.Filter = "Matrix_ Files (*.mtx)|*.mtx"
            openDialog.FilterIndex = 1
            openDialog.RestoreDirectory = True

            If openDialog.ShowDialog() = DialogResult.OK Then
                Try
                    Dim readFile As New FileStream(openDialog.FileName, FileMode.Open, FileAccess.Read)
                    fileName = openDialog.FileName
                    Dim read As New StreamReader(readFile)
                    read.BaseStream.Seek(0, SeekOrigin.Begin)
                    ' Each ReadLine overwrites vString, so a file with several lines is judged by
                    ' its last line only.
                    While read.Peek > -1
                        vString = read.ReadLine
                    End While
                    read.Close()
                Catch ex As Exception
                    ' The read error is reported here and not rethrown; the parsing block below
                    ' still runs afterward.
                    MessageBox.Show("Failed to open casefile due to " & ex.ToString, "Open Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

            If vString <> DBNull.Value.ToString Then
                Try
                    Dim fields() As String = vString.Split("|"c)
                    ' strlen is the highest index, not the count. "-BM|3,7|12|" splits into four
                    ' fields ending with an empty one, giving 3.
                    Dim strlen As Integer = fields.GetUpperBound(0)

                    ClearShockwaves()
                    lstImproving.ClearSelected()
                    lstStopping.ClearSelected()

                    ' Field 0 selects the industry: an empty string means technical, and "-BM" and
                    ' "-IT" select the other two modes. Any other value shows an error and leaves
                    ' the method before any parameter is selected.
                    If fields(0) = "" Then
                        rdoTechnical_Click(sender, e)
                    ElseIf fields(0) = "-BM" Then
                        rdoBizMan_Click(sender, e)
                    ElseIf fields(0) = "-IT" Then
                        rdoIT_Click(sender, e)
                    Else
                        MsgBox("Unrecognised file", MsgBoxStyle.Critical, "Matrix+")
                        Exit Sub
                    End If

                    ' Worked trace for "-BM|3,7|12|": at i=1 with Opened=1, improving items 3 and
                    ' 7 are selected at indices 2 and 6. At i=2 with Opened=2, stopping item 12 is
                    ' selected at index 11. At i=3 with Opened=3, GlassButton1_Click runs on those
                    ' selections and Opened resets to 1. The empty text after the last pipe is
                    ' never parsed.
                    Opened = 1
                    For i = 1 To strlen
                        If Opened = 1 Then
                            ' A line with exactly two fields, such as "-IT|1, 2, 5", holds a ready
                            ' principle list rather than parameter selections. The text is shown
                            ' as the suggested principles, the labels switch to the no-selection
                            ' view, spaces are stripped, and "1", "2" and "5" are passed to
                            ' createShockwaves. Exit For ends the loop without changing Opened.
                            If fields.GetUpperBound(0) = 1 Then
                                lblSuggestedPrinciples.Text = fields(i)
                                lblSelectedImproving.Visible = False
                                lblImprovingHeader.Visible = False
                                lblStoppingHeader.Visible = False
                                lblSelectedStopping.Visible = False
                                lblNoImproving.Visible = False
                                lblNoStopping.Visible = False
                                lblNoSelection.Visible = True
                                lblSuggestedHeader.Visible = True
                                lblSuggestedPrinciples.Visible = True
                                Dim sArrayList() As String = Replace(fields(i), " ", "").Split(","c)
                                For Each x As String In sArrayList
                                    y = x
                                    sArrayData.Add(y)
                                Next
                                createShockwaves(sArrayData)
                                Exit For
                            ElseIf fields(i) = "" Then
                            Else
                                Dim sArray1() As String = fields(i).Split(","c)
                                For Each z As String In sArray1
                                    ' Stored numbers are 1-based, hence imp - 1. A non-numeric
                                    ' entry makes CInt throw, and the inner Catch reports the load
                                    ' failure.
                                    imp = CInt(z)
                                    lstImproving.SelectedIndex = imp - 1
                                Next
                            End If
                            Opened += 1
                        ElseIf Opened = 2 Then
                            If fields(i) = "" Then
                            Else
                                sArray = fields(i).Split(","c)
                                For Each z As String In sArray
                                    stp = CInt(z)
                                    lstStopping.SelectedIndex = stp - 1
                                Next
                            End If
                            Opened += 1
                        ElseIf Opened = 3 Then
                            ' Reaching the third field reruns the same analysis as the process
                            ' button, and Opened then returns to 1 for the next file.
                            Call GlassButton1_Click(sender, e)
                            Opened = 1
                        End If
                    Next

                Catch ex As Exception
                    MsgBox("Failed to load the file due to " & ex.Message, MsgBoxStyle.Information, "Matrix+")
                End Try
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    ''' <summary>
    ''' Hands off to exit_Function; any exception it raises is shown in a message box instead of
    ''' propagating.
    ''' </summary>
    Private Sub MnuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemExit.Click
        Try
            exit_Function()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' The language radio buttons on the settings tab forward to the matching menu items, so each
    ''' language runs through a single handler whichever control is used.
    ''' </summary>
    Private Sub rdoEnglish_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoEnglish.Click
        MnuItemEnglish.PerformClick()
    End Sub
    Private Sub rdoGerman_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoGerman.Click
        MnuItemGerman.PerformClick()
    End Sub
    Private Sub rdoChinese_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoChinese.Click
        MnuItemChinese.PerformClick()
    End Sub
    Private Sub rdoJapanese_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoJapanese.Click
        MnuItemJapanese.PerformClick()
    End Sub
    Private Sub rdoTurkish_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTurkish.Click
        MnuItemTurkish.PerformClick()
    End Sub
    Private Sub rdoSpanish_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSpanish.Click
        MnuItemSpanish.PerformClick()
    End Sub

    ''' <summary>
    ''' When tab index 3 is shown, the radio buttons are synced with the saved "language" setting,
    ''' where an empty value stands for English. "FR" checks FrenchToolStripMenuItem instead of a
    ''' radio button, and an unlisted code leaves every control as it was.
    ''' </summary>
    Private Sub Tab2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tab2.SelectedIndexChanged
        If Tab2.SelectedIndex = 3 Then

            Select Case GetSetting("language")
                Case ""
                    rdoEnglish.Checked = True
                Case "CHI"
                    rdoChinese.Checked = True
                Case "GER"
                    rdoGerman.Checked = True
                Case "JAP"
                    rdoJapanese.Checked = True
                Case "TUR"
                    rdoTurkish.Checked = True
                Case "SPA"
                    rdoSpanish.Checked = True
                Case "MX"
                    rdoSpaMX.Checked = True
                Case "FR"
                    FrenchToolStripMenuItem.Checked = True

            End Select

            ' Only the exact text "true" checks the box; any other stored value clears it.
            If GetSetting("languageAlwaysShow") = "true" Then
                ChkBoxAlwaysShow.Checked = True
            Else
                ChkBoxAlwaysShow.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the PDF manual from the resource\Files folder under the application directory. Every
    ''' recognised language code resolves to the same file. A code that is not listed has no Case
    ''' Else, so nothing opens and no message appears.
    ''' </summary>
    Private Sub showHelp()
        Try
            Dim strFileName As String
            Select Case language
                Case ""
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)
                Case "GER"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

                Case "JAP"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

                Case "TUR"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

                Case "CHI"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

                Case "SPA"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

                Case "MX"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

                Case "FR"
                    strFileName = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
                    Help.ShowHelp(Me.Parent, strFileName)

            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")

        End Try
    End Sub
    Private Sub MnuItemContent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemContent.Click
        Try
            showHelp()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    Private Sub MnuItemAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemAbout.Click
        '---show the FrmAbout dialog box---
        Dim frmDlg As New FrmAbout()
        frmDlg.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies the whole display into oBackground for printing. A memory DC compatible with the
    ''' screen receives a new bitmap of FW by FH, and BitBlt copies the screen into it. The
    ''' previously selected object is restored before both DCs are deleted, so the bitmap is no
    ''' longer held by a DC. The bitmap handle is then turned into an Image and the GDI object is
    ''' deleted.
    ''' </summary>
    Private Sub CaptureScreen()
        Try
            Dim sDevice As String = "DISPLAY"
            Dim sName As String = ""
            Dim sType As String = ""
            Dim sOutput As String = ""

            Dim lHDC As Integer = CreateDC(sDevice, sName, sType, sOutput)
            Dim lHDCMem As Integer = CreateCompatibleDC(lHDC)

            ' FW and FH are form-level fields read from the display DC and used as the bitmap and
            ' copy dimensions, so the capture covers the display, not only this form.
            FW = GetDeviceCaps(lHDC, 8)
            FH = GetDeviceCaps(lHDC, 10)

            Dim lBmp As Integer = CreateCompatibleBitmap(lHDC, FW, FH)
            Dim lBmpPrev As Integer = SelectObject(lHDCMem, lBmp)
            Dim lRet As Integer = BitBlt(lHDCMem, 0, 0, FW, FH, lHDC, 0, 0, SRCCOPY)
            ' The second SelectObject returns the capture bitmap and puts its handle back in lBmp
            ' for the conversion below.
            lBmp = SelectObject(lHDCMem, lBmpPrev)
            lRet = DeleteDC(lHDC)
            lRet = DeleteDC(lHDCMem)

            Dim hCBitmap As IntPtr = New IntPtr(lBmp)
            oBackground = Image.FromHbitmap(hCBitmap)
            DeleteObject(lBmp)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Builds a document for the preview dialog. The screen is captured first so oBackground is
    ''' current, then the PrintPage handler is attached to this new local document. If anything
    ''' throws, the message is shown and the function returns Nothing.
    ''' </summary>
    Private Function PreparePrintDocument() As System.Drawing.Printing.PrintDocument
        Try
            CaptureScreen()
            Dim m_PrintDocument As New PrintDocument
            AddHandler m_PrintDocument.PrintPage, AddressOf m_PrintDocument_PrintPage
            Return (m_PrintDocument)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Function
    ''' <summary>
    ''' Draws the last captured screen at the top-left of the page at the image's own size and
    ''' reports a single page.
    ''' </summary>
    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        Try
            e.Graphics.DrawImage(oBackground, 0, 0)
            e.HasMorePages = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    Private Sub MnuItemPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemPrint.Click
        Try
            CaptureScreen()
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' Assigning to the WithEvents field m_PrintDocument attaches
                ' m_PrintDocument_PrintPage through its Handles clause, so no AddHandler is needed
                ' here, unlike in PreparePrintDocument.
                m_PrintDocument = New PrintDocument
                m_PrintDocument.PrinterSettings = PrintDialog1.PrinterSettings
                m_PrintDocument.DefaultPageSettings.Landscape = True
                m_PrintDocument.Print()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub MnuItemPrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemPrintPreview.Click
        Try
            ' Refresh repaints the form before PreparePrintDocument captures the screen, so the
            ' preview shows the current state of the form.
            Me.Refresh()
            PrintPreviewDialog1.Document = PreparePrintDocument()
            PrintPreviewDialog1.Document.DefaultPageSettings.Landscape = True
            PrintPreviewDialog1.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The screen is captured so that oBackground is filled before frmPrintScreen is shown modally.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim var As New frmPrintScreen
        CaptureScreen()
        var.ShowDialog()
    End Sub

    ''' <summary>
    ''' The toolbar preview and print buttons forward to the menu items, so each action has a single
    ''' implementation.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MnuItemPrintPreview.PerformClick()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MnuItemPrint.PerformClick()
    End Sub

    Private Sub MnuItemSpecialPrinciples_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemSpecialPrinciples.Click

    End Sub

    ''' <summary>
    ''' Each hover label tints its paired ColorWithAlpha element purple while the mouse hovers and
    ''' back to white when it leaves.
    ''' </summary>
    Private Sub lblBtnNew_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha17.Color = Color.Purple
    End Sub
    Private Sub lblBtnNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha17.Color = Color.White
    End Sub
    Private Sub lblBtnProcess_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha22.Color = Color.Purple
    End Sub
    Private Sub lblBtnProcess_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha22.Color = Color.White
    End Sub
    Private Sub lblSearch_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha58.Color = Color.Purple
    End Sub
    Private Sub lblSearch_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha58.Color = Color.White
    End Sub
    Private Sub lblBtnOK_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha71.Color = Color.Purple
    End Sub
    Private Sub lblBtnOK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha71.Color = Color.White
    End Sub
    Private Sub lblBtnCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha26.Color = Color.Purple
    End Sub
    Private Sub lblBtnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ColorWithAlpha26.Color = Color.White
    End Sub

    ''' <summary>
    ''' Re-sorts the parameter lists on every resize while keeping the user's selection. The
    ''' selected indices of both lists are copied first, and the sort handler is called twice when
    ''' the improving list has items. The saved positions are then selected again by index.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim intImproving As New ArrayList
        Dim intStopping As New ArrayList
        Dim imprValue, stopValue As Integer
        Dim removalImp As Integer
        Dim removalStp As Integer

        intImproving.Clear()
        intStopping.Clear()

        If lstImproving.SelectedIndices.Count > 0 Then
            For Each imprValue In lstImproving.SelectedIndices
                intImproving.Add(imprValue)
            Next
        End If

        If lstStopping.SelectedIndices.Count > 0 Then
            For Each stopValue In lstStopping.SelectedIndices
                intStopping.Add(stopValue)
            Next
        End If

        If Not lstImproving.Items.Count = 0 Then
            Call SortParametersNumericallyToolStripMenuItem_Click(sender, e)
            Call SortParametersNumericallyToolStripMenuItem_Click(sender, e)
        End If
        If intImproving.Count > 0 Then
            For Each removalImp In intImproving
                lstImproving.SelectedIndex = removalImp
            Next
        End If

        If intStopping.Count > 0 Then
            For Each removalStp In intStopping
                lstStopping.SelectedIndex = removalStp
            Next
        End If

        ' The three top-right buttons are placed 60 pixels apart, counting from the form's width.
        ' For a width of 1280 they sit at x 1220, 1160 and 1100, all at y 3.
        Dim oSize As System.Drawing.Size = Me.Size()
        Dim intStartofButtonX As Integer = oSize.Width()

        GlassButton5.Location = New System.Drawing.Point(intStartofButtonX - 60, 3)
        GlassButton4.Location = New System.Drawing.Point(intStartofButtonX - 120, 3)
        GlassButton7.Location = New System.Drawing.Point(intStartofButtonX - 180, 3)

    End Sub

    ''' <summary>
    ''' Runs the analysis for the current selections. The results tab is shown, the previous
    ''' contradiction, items and shockwaves are cleared, and saving is enabled. One of four paths is
    ''' then chosen by which lists have selections. MnuItemOpen also calls this to replay a loaded
    ''' case.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Dim weightdlg As New frmWeightParameter

        Try
            Tab1.SelectedIndex = 1
            contradiction.Clear()
            Clear_Item()
            ClearShockwaves()
            MnuItemSaveResults.Enabled = True

            If lstImproving.SelectedItems.Count = 0 AndAlso lstStopping.SelectedItems.Count = 0 Then
                defaultPrinciples()
            ElseIf lstImproving.SelectedItems.Count = 0 AndAlso lstStopping.SelectedItems.Count > 0 Then
                check_syntax2()
            ElseIf lstImproving.SelectedItems.Count > 0 AndAlso lstStopping.SelectedItems.Count = 0 Then
                check_syntax3()
            ElseIf lstImproving.SelectedItems.Count > 0 AndAlso lstStopping.SelectedItems.Count > 0 Then
                ' The weight dialog path is taken only when exactly one parameter is selected in
                ' each list and both have the same text, such as the same parameter chosen as
                ' improving and as getting worse. That item is recorded in contradiction, and
                ' check_syntax4 runs after the modal dialog closes. Any other pairing goes to
                ' Weight_Principle.
                If lstImproving.SelectedItem = lstStopping.SelectedItem AndAlso _
                        lstImproving.SelectedItems.Count = 1 AndAlso lstStopping.SelectedItems.Count = 1 Then
                    contradiction.Add(lstImproving.SelectedItem)
                    weightdlg.ShowDialog()
                    check_syntax4()
                Else
                    Weight_Principle()
                End If
            End If

            ' The description box is hidden once any of the four paths completes; an exception in
            ' a path skips this step.
            txtBoxDesc.Visible = False

        Catch ex As Exception
            oledbConn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
        weightdlg.Dispose()
    End Sub
End Class
