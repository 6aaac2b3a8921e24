#Region " Imports "

Imports Microsoft.Office.Interop
Imports AxShockwaveFlashObjects
Imports System.IO
Imports System.Management
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Form Variables "

    ''' <summary>
    ''' Typed datasets and their table adapters for principles, the matrix, and the business and IT
    ''' parameter sets, each created once per form instance.
    ''' </summary>
    Private TechParameterDS As New TechParameterDS
    Private PrinciplesDS As New PrinciplesDS
    Private MatrixDS As New matrixDS
    Private PrinciplesDA As New PrinciplesDSTableAdapters.PrinciplesTableAdapter
    Private MatrixDA As New matrixDSTableAdapters.MatrixTableAdapter
    Private BizManParamterDS As New BizManParameterDS
    Private BizManDA As New BizManParameterDSTableAdapters.BizManParameterTableAdapter
    Private ITParamterDS As New ITParameterDS
    Private ITDA As New ITParameterDSTableAdapters.InfoTechParameterTableAdapter
    Dim AssignNum As New ArrayList
    Dim Industry As String = ""
    Dim DefaultIPArray As New ArrayList
    Dim MatrixTable As New DataTable
    Dim userDS As New DataSet
    Dim dt As New DataTable("userdata")
#End Region


    ''' <summary>
    ''' Resets the screen for a new analysis. It empties the description browser and the user note,
    ''' clears both selections, and hides the result labels. It shows the "none selected"
    ''' placeholders and clears the shared weight and contradiction collections in MatrixModule1, so
    ''' no earlier selection carries into the next run.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            Me.webBrowserInformation.DocumentText = ""
            Me.txtUserNote.Text = ""

            Me.lstImproving.ClearSelected()
            Me.lstStopping.ClearSelected()

            ' Saving results stays enabled after a reset even though no principles are shown yet.
            Me.MnuItemSaveResults.Enabled = True
            Me.lblImprovingHeader.Visible = True
            Me.lblNoImproving.Visible = True
            Me.lblSelectedImproving.Visible = False
            Me.lblStoppingHeader.Visible = True
            Me.lblNoStopping.Visible = True
            Me.lblSelectedStopping.Visible = False
            Me.lblSuggestedPrinciples.Visible = False
            Me.lblSuggestedHeader.Visible = False
            Me.lblNoSelection.Visible = False
            Me.lblAlwaysHeader.Visible = False
            Me.lblAlways.Visible = False

            Me.MnuItemSpecialPrinciples.Checked = False

            ' These collections live in MatrixModule1, so clearing them here also affects any
            ' other form that reads them.
            MatrixModule1.weight_value_improving.Clear()
            MatrixModule1.weight_value_stopping.Clear()
            MatrixModule1.contradiction.Clear()
            Me.ClearShockwaves()

            MatrixModule1.Weight_Factor_Stopping.Clear()
            MatrixModule1.weight_value_stopping.Clear()

            ' DefaultIPArray is form-level, so clearing it keeps default principle entries from an
            ' earlier run out of the next one.
            DefaultIPArray.Clear()
            Me.txtBoxDesc.Visible = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved language preferences back into the dialog. The shared language code picks
    ''' which control to check: an empty code means English, and French is shown through its menu
    ''' item, not a radio button. Unknown codes leave every control unchanged.
    ''' </summary>
    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        Try

            Select Case (language)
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
                Case Else

            End Select

            ' The setting is stored as text, so only the exact string "true" checks the box; a
            ' missing or other value clears it.
            If (GetSetting("languageAlwaysShow") = "true") Then
                ChkBoxAlwaysShow.Checked = True
            Else
                ChkBoxAlwaysShow.Checked = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    ''' <summary>
    ''' Stores the current language code and the always-show flag as the strings "true" or "false",
    ''' the same form the load handler compares against.
    ''' </summary>
    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Try
            Call SaveSetting("language", language)
            If (ChkBoxAlwaysShow.Checked = True) Then
                Call SaveSetting("languageAlwaysShow", "true")
            Else
                Call SaveSetting("languageAlwaysShow", "false")
            End If
            MsgBox("Settings saved!")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    ''' <summary>
    ''' Looks up the parameter descriptions matching one keyword. It first finds distinct ParamID
    ''' values in the keyword table for the industry, then fetches each description through
    ''' RetrieveParam. If nothing is found, it returns a one-item list holding a localized "no
    ''' results" message, so callers never get an empty list.
    ''' </summary>
    Private Function searchresult(ByVal keyword As String, ByVal industries As String, ByVal language As String) As ArrayList
        Dim oledbCmd As New System.Data.OleDb.OleDbCommand
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter
        Dim dataset As New DataSet
        oledbCmd = oledbConn.CreateCommand
        Dim paramsql As String
        Dim paramcmd As OleDb.OleDbCommand
        Dim paramdata As OleDb.OleDbDataReader
        Dim paramarraylist As New ArrayList
        Dim pFlag As String = ""
        Dim dcSql As String
        paramarraylist.Clear()

        ' Technical, IT and any unknown industry all search dcKeywords2003; only "Biz" uses
        ' BMdcKeywords.
        Select Case industries
            Case "Technical"

                pFlag = "dcKeywords2003"
            Case "Biz"
                pFlag = "BMdcKeywords"
            Case "IT"
                pFlag = "dcKeywords2003"
            Case Else
                pFlag = "dcKeywords2003"
        End Select

        ' Chinese searches match the KeywordCHI column, and every other language, English
        ' included, matches Keyword.
        If language = "CHI" Then
            oledbstr = "SELECT distinct ParamID FROM " + pFlag + " WHERE KeywordCHI= ?"
        Else
            oledbstr = "SELECT distinct ParamID FROM " + pFlag + " WHERE Keyword= ?"
        End If

        oledbConn.Open()
        paramcmd = New OleDb.OleDbCommand(oledbstr, oledbConn)
        ' OleDb binds "?" markers by position, so the "@Keyword" name is only a label; the keyword
        ' is never pasted into the SQL text.
        paramcmd.Parameters.AddWithValue("@Keyword", keyword)
        paramdata = paramcmd.ExecuteReader

        While paramdata.Read

            ' Num is a shared variable, so the last ParamID read stays visible to other code after
            ' this call.
            Num = paramdata.GetValue(0)
            Select Case language
                ' Chinese descriptions always come from the Parameter table, even for the "Biz"
                ' industry, which has its own table only for the other languages.
                Case "CHI"
                    dcSql = "SELECT ParameterDescCHI FROM Parameter where ParameterID= " & Num
                    paramarraylist.AddRange(RetrieveParam(dcSql))
                Case Else
                    If (industries = "Biz") Then
                        dcSql = "SELECT ParameterDesc FROM BizManParameter where ParameterID= " & Num
                        paramarraylist.AddRange(RetrieveParam(dcSql))
                    Else
                        dcSql = "SELECT ParameterDesc FROM Parameter where ParameterID= " & Num
                        paramarraylist.AddRange(RetrieveParam(dcSql))
                    End If

            End Select


        End While
        ' The connection is opened at the start of each call and closed here, so each of the three
        ' searches a button press runs uses its own open/close cycle.
        oledbConn.Close()

        If paramarraylist.Count = 0 Then
            If language = "CHI" Then
                paramarraylist.Add("没有成绩显示")
            Else
                paramarraylist.Add("No keywords found")
            End If

        End If

        Return paramarraylist
    End Function

    ''' <summary>
    ''' Checks the search box and then runs the same keyword through the Technical, Biz and IT
    ''' lookups, filling one list box per industry.
    ''' </summary>
    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try

            Dim str As String = Me.txtBoxSearch.Text
            Dim i As Integer
            Dim c As Char

            For i = 0 To str.Length - 1
                c = str.Chars(i)
                ' Letters pass, including non-Latin ones such as Chinese characters, because
                ' Char.IsLetter accepts them. Space, hyphen, slash and parentheses are also
                ' allowed: "heat-loss (air)" passes, while "speed2" stops at the '2'.
                If Not Char.IsLetter(c) Then
                    Select Case c
                        Case " "c, "-"c, "/"c, "("c, ")"c

                        Case Else
                            ' Only English and Chinese stop the search with a message; for other
                            ' languages a bad character is ignored and the search still runs.
                            Select Case language
                                Case ""
                                    MsgBox("The search keywords only allow alphabet", MsgBoxStyle.Information, "Matrix+")
                                    Exit Sub
                                Case "CHI"
                                    MsgBox("搜索文字只能够输入中文字母", MsgBoxStyle.Information, "Matrix+")
                                    Exit Sub
                            End Select

                    End Select
                End If
            Next
            Dim str1 As String
            ListBox3.Items.Clear()
            For Each str1 In searchresult(Me.txtBoxSearch.Text, "Technical", language)
                ListBox3.Items.Add(str1)
            Next

            Dim str2 As String
            ListBox1.Items.Clear()
            For Each str2 In searchresult(Me.txtBoxSearch.Text, "Biz", language)
                ListBox1.Items.Add(str2)
            Next
            Dim str3 As String
            ListBox2.Items.Clear()
            For Each str3 In searchresult(Me.txtBoxSearch.Text, "IT", language)
                ListBox2.Items.Add(str3)
            Next


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub


    Private Sub GlassButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.MnuItemPrint.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub
    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.MnuItemPrintPreview.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub


    ''' <summary>
    ''' Clears the clipboard, captures the screen into the shared captureImage, and then opens the
    ''' capture dialog. The capture must come first, so the image exists when the dialog opens and
    ''' the dialog itself is not in the shot.
    ''' </summary>
    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton5.Click, CaptureImageToolStripMenuItem.Click
        Try
            Clipboard.Clear()
            GetSnap(ScreenSnaperHelper.eSnapType.Desktop, eSnapMode.ToApplication)

            Dim captureForm As New frmCapture
            captureForm.ShowDialog()



        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    ''' <summary>
    ''' Opens the large list view for the improving list. The shared templist, mainsize,
    ''' selectedtempList and listTitle must be set before ShowDialog, because frmBigList reads them.
    ''' When it closes, selectedtempList holds the chosen text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            templist = Me.lstImproving.Items
            mainsize = Me.Size
            selectedtempList.Clear()
            listTitle = "THINGS YOU WANT TO IMPROVE"

            Dim str As String
            For Each str In lstImproving.SelectedItems
                selectedtempList.Add(str)
            Next

            frmBigList.ShowDialog(Me)

            ' The selection is cleared and then rebuilt by matching each returned string to an
            ' item's text. For example, if "Speed" is fifth in the list, SelectedIndex is set to
            ' 4, which adds that item to the selection.
            lstImproving.SelectedItems.Clear()
            If selectedtempList.Count <> 0 Then
                Dim stl As String, sit As String
                Dim i As Integer
                For Each stl In selectedtempList
                    i = 0
                    For Each sit In lstImproving.Items
                        If stl = sit Then
                            lstImproving.SelectedIndex = i
                            Exit For
                        End If
                        i = i + 1
                    Next
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub
    ''' <summary>
    ''' Same flow as the improving list, but for the stopping list and its own title; the shared
    ''' variables are filled before the dialog opens.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            templist = Me.lstStopping.Items
            mainsize = Me.Size
            selectedtempList.Clear()

            Dim str As String
            For Each str In lstStopping.SelectedItems
                selectedtempList.Add(str)
            Next


            listTitle = "THINGS STOPPING YOU"

            frmBigList.ShowDialog(Me)
            lstStopping.SelectedItems.Clear()

            If selectedtempList.Count <> 0 Then
                Dim stl As String, sit As String
                Dim i As Integer
                For Each stl In selectedtempList
                    i = 0
                    For Each sit In lstStopping.Items
                        If stl = sit Then
                            lstStopping.SelectedIndex = i
                            Exit For
                        End If
                        i = i + 1
                    Next
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Switches the interface to Mexican Spanish. The description column name is built from the
    ''' code, here "parameterDescMX". The lists and animations are cleared, the New handler reloads
    ''' the form, and the lists are sorted numerically.
    ''' </summary>
    Private Sub MnuItemSpaMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemSpaMX.Click
        Try
            language = "MX"
            parameterLanguage = "parameterDesc" & language
            ApplyLocale("es-MX")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()

            ClearShockwaves()
            Call MnuItemNew_Click(sender, e)

            MnuItemSortNumerically.PerformClick()

            ' Going to Normal and then Maximized leaves the form maximized whatever its state was
            ' before the switch.
            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    Private Sub Tab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab1.Click
        ' Index 0 is the first tab; the floating description box is hidden only there.
        If Me.Tab1.SelectedIndex = 0 Then Me.txtBoxDesc.Visible = False
    End Sub

    Private Sub txtBoxDesc_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBoxDesc.MouseDown

        ' Only a left click closes the description box; other buttons do nothing.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Me.txtBoxDesc.Visible = False
            Case Else

        End Select

    End Sub

    Private Sub rdoSpaMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSpaMX.Click
        Me.MnuItemSpaMX.PerformClick()
    End Sub

    ''' <summary>
    ''' Captures a bitmap of the kind SnapType selects and sends it to the clipboard, a file or
    ''' captureImage. Any failure, including a zero handle or an unknown mode, returns False instead
    ''' of throwing.
    ''' </summary>
    Public Function GetSnap(ByVal SnapType As Integer, ByVal SnapMode As eSnapMode) As Boolean
        Dim functionReturnValue As Boolean = True
        Dim hBit As IntPtr = IntPtr.Zero
        Try
            hBit = ScreenSnaperHelper.GetSnapType(CType(SnapType, ScreenSnaperHelper.eSnapType))
            If Not Object.Equals(hBit, IntPtr.Zero) Then
                Select Case SnapMode
                    Case eSnapMode.ToClipboard
                        functionReturnValue = SnapToClipboard(hBit)
                    Case eSnapMode.ToImage
                        functionReturnValue = SnapToImage(hBit)
                    Case eSnapMode.ToApplication
                        functionReturnValue = SnapToApplication(hBit)
                    Case Else
                        functionReturnValue = False
                End Select
            Else
                functionReturnValue = False
            End If
        Catch ex As Exception
            functionReturnValue = False
        Finally
            ' Image.FromHbitmap makes a GDI+ copy, so the native bitmap handle is always released
            ' here once the copy is made or the attempt fails.
            If Not Object.Equals(hBit, IntPtr.Zero) Then DeleteObject(hBit)
        End Try
        Return functionReturnValue
    End Function

    Private Function SnapToClipboard(ByRef hBitmap As IntPtr) As Boolean
        Dim functionReturnValue As Boolean = True
        Try
            ' Passing True keeps the image on the clipboard after the application exits.
            Clipboard.SetDataObject(Image.FromHbitmap(hBitmap), True)
        Catch e As System.Exception
            functionReturnValue = False
        End Try
        Return functionReturnValue
    End Function

    Private Function SnapToImage(ByRef hBitmap As IntPtr) As Boolean
        Dim functionReturnValue As Boolean = True
        Dim s As SaveFileDialog = Nothing

        Try
            s = New SaveFileDialog
            With s
                .Title = "Save Snap To Image"
                .OverwritePrompt = True
                .FilterIndex = 1
                .FileName = "Image"
                .DefaultExt = "bmp"
                ' The filter's first entry is bitmap, matching FilterIndex 1, but the saved format
                ' comes from the file name's extension, not from the chosen filter.
                .Filter = "Bitmap Image (*.bmp)|*.bmp|Enhanced Metafile (*.emf)|*.emf|Graphics Interchange Format (*.gif)|*.gif|Joint Photographic Experts Group (*.jpg)|*.jpg|Portable Network Graphics (*.png)|*.png|Tag Image File Format (*.tif)|*.tif|Windows Metafile (*.wmf)|*.wmf"
            End With
            If s.ShowDialog = DialogResult.OK Then
                Image.FromHbitmap(hBitmap).Save(s.FileName, GetImageFormat(s.FileName))
            Else
                ' Cancelling the dialog counts as a failed snap and returns False.
                functionReturnValue = False
            End If
        Catch e As System.Exception
            functionReturnValue = False
        Finally
            If Not s Is Nothing Then
                s.Dispose()
                s = Nothing
            End If
        End Try
        Return functionReturnValue
    End Function

    ''' <summary>
    ''' Maps a file extension to an image format, with PNG as the default. "Shot.JPG" is lowercased
    ''' to "shot.jpg" and gives Jpeg, while ".jpeg" or ".tiff" match no test and so are saved as
    ''' PNG.
    ''' </summary>
    Private Function GetImageFormat(ByVal FileName As String) As System.Drawing.Imaging.ImageFormat
        Dim functionReturnValue As System.Drawing.Imaging.ImageFormat = Imaging.ImageFormat.Png
        FileName = FileName.ToLower
        With FileName
            If .EndsWith(".bmp") Then
                functionReturnValue = System.Drawing.Imaging.ImageFormat.Bmp
            ElseIf .EndsWith(".emf") Then
                functionReturnValue = System.Drawing.Imaging.ImageFormat.Emf
            ElseIf .EndsWith(".gif") Then
                functionReturnValue = System.Drawing.Imaging.ImageFormat.Gif
            ElseIf .EndsWith(".jpg") Then
                functionReturnValue = System.Drawing.Imaging.ImageFormat.Jpeg
            ElseIf .EndsWith(".tif") Then
                functionReturnValue = System.Drawing.Imaging.ImageFormat.Tiff
            ElseIf .EndsWith(".wmf") Then
                functionReturnValue = System.Drawing.Imaging.ImageFormat.Wmf
            End If
        End With
        Return functionReturnValue
    End Function

    ''' <summary>
    ''' Keeps the capture in the shared captureImage for frmCapture to show; it always returns True.
    ''' </summary>
    Private Function SnapToApplication(ByRef hBitmap As IntPtr) As Boolean
        Dim functionReturnValue As Boolean = True
        captureImage = Image.FromHbitmap(hBitmap)

        Return functionReturnValue
    End Function

    Private Sub ContextMenuStrip1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ContextMenuStrip1.MouseDown

    End Sub

    ''' <summary>
    ''' Switches the interface to French the same way as the Mexican Spanish handler, with the
    ''' description column name "parameterDescFR".
    ''' </summary>
    Private Sub FrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToolStripMenuItem.Click
        Try
            language = "FR"
            parameterLanguage = "parameterDesc" & language
            ApplyLocale("fr")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()

            ClearShockwaves()
            Call MnuItemNew_Click(sender, e)

            MnuItemSortNumerically.PerformClick()

            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    Private Sub rdoFrench_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrench.Click
        Me.FrenchToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Before building the form, checks the command line for an argument like "/u=code" (the "/u"
    ''' part is matched case-insensitively). If one is found, it starts Windows Installer with "/x
    ''' code" and ends the process, so InitializeComponent never runs.
    ''' </summary>
    Public Sub New()
        Dim arg As String
        Dim args() As String = Environment.GetCommandLineArgs()
        Dim productCode, systemPath As String
        Dim psi As ProcessStartInfo

        For Each arg In args
            ' GetCommandLineArgs includes the program path as its first item; it is checked too,
            ' but it would only match if it began with "/u=".
            If arg.Split("="c)(0).ToLower = "/u" Then
                productCode = arg.Split("="c)(1)
                systemPath = Environment.GetFolderPath(Environment.SpecialFolder.System)
                psi = New ProcessStartInfo(systemPath & "\msiexec.exe", "/x " & productCode)
                Process.Start(psi)
                Me.Close()
                Application.Exit()
                End
            End If
        Next

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the principles window without blocking this form and brings it in front if it is
    ''' already open.
    ''' </summary>
    Private Sub PrinciplesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinciplesToolStripMenuItem.Click
        frm40.Show()
        frm40.BringToFront()
    End Sub

    Private Sub GlassButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        PrinciplesToolStripMenuItem.PerformClick()
    End Sub

    Private Sub GlassButton7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton7.Click
        Me.IdeaManagerToolStripMenuItem.PerformClick()
    End Sub

    Private Sub IdeaManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdeaManagerToolStripMenuItem.Click
        ' Places the idea window 300 pixels in from the main form's right edge and 100 pixels from
        ' the screen top, then shows it without blocking.
        frmIdea.Location = New Point(Me.Size.Width - 300, 100)
        frmIdea.Show()
        frmIdea.BringToFront()
    End Sub
End Class
