Imports System.IO
Imports System.Runtime
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Management
Imports System.Data.OleDb


Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the main window's lifecycle and its startup data: closing with an exit confirmation,
    ''' loading on start, and owner-drawing two list boxes. On load it may show activation and
    ''' splash dialogs, then reads the language setting, loads saved user notes, fills the data
    ''' sets, applies the locale, and fills the improving and wizard lists. The methods share
    ''' several fields: lock, check_exit, language, Industry, tableName, dt, contradiction and the
    ''' connection MatrixModule1.oledbConn, which is opened and closed around each use.
    ''' loadImprovingList runs before loadWizardlist so that Industry and tableName are set when the
    ''' wizard query is built.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' When lock is set the application exits without asking the user anything.
        If lock = True Then
            Application.Exit()
        Else

            ' exit_Function ends the process with End if the user answers Yes, so the lines after
            ' it run only on a No answer.
            Exit_Function()

            ' Only the English ("") branch of exit_Function sets check_exit to False; the other
            ' language branches leave check_exit as it already was, and that value decides whether
            ' the close is cancelled.
            If check_exit = False Then
                e.Cancel = True
            End If

        End If

    End Sub

    Private Sub exit_Function()

        ' Each supported language code picks the prompt text, and a code with no matching Case
        ' shows no prompt at all. In every branch a Yes answer calls End, which stops the process
        ' at once without raising any further form events.
        Select Case language

            Case ""
                If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    check_exit = False
                End If

            Case "GER"
                If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

            Case "JAP"
                If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

            Case "TUR"
                If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

            Case "FR"
                If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

            Case "SPA"
                If MsgBoxResult.Yes = MsgBox("¿Quiere usted salir?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

            Case "MX"
                If MsgBoxResult.Yes = MsgBox("¿Quiere usted salir?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

            Case "CHI"
                If MsgBoxResult.Yes = MsgBox("您是否要退出软件程式?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Matrix+") Then
                    End
                Else
                    Exit Select
                End If

        End Select

    End Sub

    Private Sub frmMain_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub lstImproving_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstImproving.DrawItem

        Dim drawFont As System.Drawing.Font

        ' Index is -1 when the list is empty or during some redraws, and indexing Items with it
        ' would throw.
        If e.Index < 0 Then Exit Sub         'If no items then there is nothing to draw, so exit the routine

        e.DrawBackground()         'Draw the background of the item

        drawFont = e.Font
        Using textBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(Me.lstImproving.Items(e.Index).ToString, drawFont, textBrush, e.Bounds)         'Draw the string onto the list box
        End Using

        e.DrawFocusRectangle()         'Draw the focus rectangle (to let user know which item is selected)

    End Sub

    ''' <summary>
    ''' Draws each item the same way as lstImproving_DrawItem, but wraps the drawing in a Try so
    ''' that any drawing error is shown in a message box instead of escaping the paint event.
    ''' </summary>
    Private Sub lstStopping_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstStopping.DrawItem

        '*************************************************************************
        'If condension of the string to display into a new line is required, then
        'you need to manually add that into a 2D image assigned to the lstbox by
        'splitting the text to be condensed and fitting it into the 2d image for
        'the listbox.
        '*************************************************************************

        Dim drawFont As System.Drawing.Font

        Try

            If e.Index < 0 Then Exit Sub         'If no items then there is nothing to draw, so exit the routine
            e.DrawBackground()         'Draw the background of the item

            drawFont = e.Font
            e.Graphics.DrawString(Me.lstStopping.Items(e.Index).ToString, drawFont, New SolidBrush(e.ForeColor), e.Bounds)         'Draw the string onto the list box
            e.DrawFocusRectangle()         'Draw the focus rectangle (to let user know which item is selected)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' lock is read only after the activation dialog has closed, so whatever state that dialog
        ' leaves in lock decides whether startup goes on.
        If LoadCheck = False Then
            Me.Hide()
            Dim objActivationForm As New FrmActivation
            objActivationForm.ShowDialog()

        End If

        If lock = True Then
            Application.Exit()
        Else
            Dim objSplash As New frmSplashScreen
            objSplash.ShowDialog()

            'Load Flashfile

            AxPrincipleShockwave.Movie = My.Application.Info.DirectoryPath & "\resource\video.swf"

            Try

                ' language has to be set before setupSettingsFile, loadusernote and the Select
                ' below, because the Select builds parameterLanguage and the menu state from it.
                language = GetSetting("language")
                setupSettingsFile()
                loadusernote()

                ' The Principles table is filled after loadusernote, so it already holds the user
                ' notes that were just written back to the database.
                Me.BizManDA.Fill(Me.BizManParamterDS.BizManParameter)
                Me.ITDA.Fill(Me.ITParamterDS.InfoTechParameter)
                Me.PrinciplesDA.Fill(Me.PrinciplesDS.Principles)
                Me.MatrixDA.Fill(Me.MatrixDS.Matrix)
                MatrixTable = Me.MatrixDS.Matrix
                Tab1.SelectedIndex = 0
                Tab2.SelectedIndex = 0

                ' A language code that matches no Case applies no locale, checks no menu item and
                ' leaves parameterLanguage unchanged. For a matching code, such as "GER", the
                ' column name becomes "parameterDescGER", while English gives plain
                ' "parameterDesc".
                Select Case language

                    Case ""
                        ApplyLocale("en")
                        parameterLanguage = "parameterDesc" & language
                        MnuItemEnglish.Checked = True

                    Case "CHI"
                        ApplyLocale("zh-CHS")
                        parameterLanguage = "parameterDesc" & language
                        MnuItemChinese.Checked = True

                    Case "GER"
                        ApplyLocale("de")
                        MnuItemGerman.Checked = True
                        parameterLanguage = "parameterDesc" & language

                    Case "JAP"
                        ApplyLocale("ja")
                        MnuItemJapanese.Checked = True
                        parameterLanguage = "parameterDesc" & language

                    Case "TUR"
                        ApplyLocale("tr")
                        MnuItemTurkish.Checked = True
                        parameterLanguage = "parameterDesc" & language

                    Case "SPA"
                        ApplyLocale("es")
                        MnuItemSpanish.Checked = True
                        parameterLanguage = "parameterDesc" & language

                    Case "FR"
                        ApplyLocale("fr")
                        FrenchToolStripMenuItem.Checked = True
                        parameterLanguage = "parameterDesc" & language

                    Case "MX"
                        ApplyLocale("es-MX")
                        MnuItemSpaMX.Checked = True
                        parameterLanguage = "parameterDesc" & language

                End Select


                ' The form is set to Normal and then Maximized, so the panel heights used below
                ' are measured at the maximized size.
                Me.Show()
                Me.WindowState = FormWindowState.Normal
                Me.WindowState = FormWindowState.Maximized
                loadImprovingList()
                loadWizardlist()
                Dim LstHeight As Integer = (Me.SplitContainer1.Panel1.Height - Me.AlphaGradientPanel1.Height)
                Dim LstHeight2 As Integer = (Me.SplitContainer1.Panel2.Height - Me.AlphaGradientPanel3.Height)
                ' Sizes the items so that exactly 17 rows fit in the panel. For example, a height
                ' of 360 gives 360 Mod 17 = 3, and (360 - 3) / 17 = 21 pixels per item.
                lstImproving.ItemHeight = ((LstHeight - (LstHeight Mod 17)) / 17)
                lstStopping.ItemHeight = ((LstHeight2 - (LstHeight2 Mod 17)) / 17)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Reads one object from the stream with BinaryFormatter and casts it to DataTable. Any other
    ''' stored type makes the cast throw. The caller owns the stream and closes it.
    ''' </summary>
    Public Function Deserialize(ByVal fs As FileStream) As DataTable
        Dim formatter As New BinaryFormatter()
        Return CType(formatter.Deserialize(fs), DataTable)
    End Function

    ''' <summary>
    ''' Loads or creates the user notes file in the application folder. The file holds a two-column
    ''' string table (id, usernote). If the file exists, each row's note is copied into the
    ''' principles table in the database. Otherwise a file holding the empty table is written.
    ''' </summary>
    Public Sub loadusernote()
        Dim newColumn As New DataColumn("id")
        newColumn.DataType = System.Type.GetType("System.String")
        ' The columns are added to dt before the file check, so dt must not already have columns
        ' with these names, because DataColumnCollection.Add rejects a duplicate name.
        dt.Columns.Add(newColumn)
        Dim newColumn1 As New DataColumn("usernote")
        newColumn1.DataType = System.Type.GetType("System.String")

        dt.Columns.Add(newColumn1)
        If File.Exists(My.Application.Info.DirectoryPath & "\userdata.usn") Then

            Dim bktbl As New DataTable
            FileName = My.Application.Info.DirectoryPath & "\userdata.usn"
            Dim s1 As New FileStream(FileName, FileMode.Open, FileAccess.Read)
            Try

                bktbl = Deserialize(s1)
                dt.Clear()
                ' dt is replaced by the table read from the file, so the columns built above are
                ' kept only on the path where no file exists yet.
                dt = bktbl

                Dim da1 As New OleDbDataAdapter()
                Dim ds1 As New DataSet()

                oledbConn.Open()
                Try
                    Dim strSQL1 As String

                    For Each r As DataRow In dt.Rows

                        ' OleDb binds ? placeholders by position and ignores the parameter names,
                        ' so the usernote value must be added before the id value.
                        strSQL1 = "UPDATE principles SET usernote = ? WHERE principleID = ?"

                        da1.UpdateCommand = New OleDb.OleDbCommand(strSQL1, oledbConn)
                        da1.UpdateCommand.Parameters.AddWithValue("@usernote", r.Item("usernote").ToString)
                        da1.UpdateCommand.Parameters.AddWithValue("@id", r.Item("id").ToString)
                        ' One UPDATE runs per stored row. A row whose id matches no principleID
                        ' changes nothing and raises no error.
                        da1.UpdateCommand.ExecuteNonQuery()

                    Next

                Finally
                    ' The connection is closed even if an UPDATE throws, and the outer Finally
                    ' then closes the file stream.
                    oledbConn.Close()
                End Try
            Finally
                s1.Close()
            End Try
        Else
            FileName = My.Application.Info.DirectoryPath & "\userdata.usn"
            Dim s As FileStream = Serialize(dt, FileName)
        End If
    End Sub

    Public Function Serialize(ByVal BkMk As DataTable, ByVal filename As String) As FileStream

        ' FileMode.Create replaces any existing file of that name. The stream that is returned has
        ' already been closed and can no longer be read or written.
        Dim s As New FileStream(filename, FileMode.Create, FileAccess.Write)
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(s, BkMk)
        s.Close()
        Return s

    End Function

    ''' <summary>
    ''' Fills the five wizard lists with the same parameter descriptions, then sets their fonts and
    ''' column width from Industry and the list or form sizes.
    ''' </summary>
    Sub loadWizardlist()
        Dim objCmd As New OleDbCommand
        Dim objDataAdaptor As New OleDbDataAdapter
        Dim objds As New DataSet()
        Dim CW As Integer

        objCmd = MatrixModule1.oledbConn.CreateCommand
        ' Sorting is turned off so that the lists keep the ParameterID order given by the query.
        lstWiz1.Sorted = False
        lstwiz2.Sorted = False
        lstWiz3.Sorted = False
        lstWiz4.Sorted = False
        LstWiz5.Sorted = False
        lstWiz1.Items.Clear()
        lstwiz2.Items.Clear()
        lstWiz3.Items.Clear()
        lstWiz4.Items.Clear()
        LstWiz5.Items.Clear()
        MatrixModule1.oledbConn.Open()
        Try
            Dim cmd_select_wiz_CTA1 As OleDbCommand
            Dim cmd_reader_wiz_1 As OleDbDataReader
            Dim select_wiz_CTA1 As String
            ' The column and table names are joined into the SQL text. With language "" and
            ' tableName "TechParameter", the query becomes "SELECT parameterDesc FROM
            ' TechParameter ORDER BY ParameterID".
            select_wiz_CTA1 = "SELECT parameterDesc" & MatrixModule1.language & " FROM " & MatrixModule1.tableName & " ORDER BY ParameterID"
            cmd_select_wiz_CTA1 = New OleDbCommand(select_wiz_CTA1, MatrixModule1.oledbConn)
            cmd_reader_wiz_1 = cmd_select_wiz_CTA1.ExecuteReader

            Do While (cmd_reader_wiz_1.Read())

                ' GetString throws on a NULL description, which ends the load, while the Finally
                ' below still closes the connection.
                lstWiz1.Items.Add(cmd_reader_wiz_1.GetString(0))
                lstwiz2.Items.Add(cmd_reader_wiz_1.GetString(0))
                lstWiz3.Items.Add(cmd_reader_wiz_1.GetString(0))
                lstWiz4.Items.Add(cmd_reader_wiz_1.GetString(0))
                LstWiz5.Items.Add(cmd_reader_wiz_1.GetString(0))
            Loop

        Finally
            MatrixModule1.oledbConn.Close()
        End Try

        Select Case Industry

            Case ""
                lstWiz1.Font = New Font("Arial", 8)
                lstwiz2.Font = New Font("Arial", 8)
                lstWiz3.Font = New Font("Arial", 8)
                lstWiz4.Font = New Font("Arial", 8)
                LstWiz5.Font = New Font("Arial", 8)

                ' Each assignment overwrites CW, so only the last one, taken from LstWiz5, reaches
                ' the lists. For example, with a list width of 600 the test compares the widest
                ' item against 195, and the fallback width is 197.
                If (StringCollectionMaxWidth(lstWiz1.Items) >= (Me.lstWiz1.Size.Width / 3) - 5) Then
                    CW = StringCollectionMaxWidth(lstWiz1.Items)
                    CW = StringCollectionMaxWidth(Me.lstwiz2.Items)
                    CW = StringCollectionMaxWidth(lstWiz3.Items)
                    CW = StringCollectionMaxWidth(Me.lstWiz4.Items)
                    CW = StringCollectionMaxWidth(LstWiz5.Items)
                Else
                    CW = (Me.lstWiz1.Size.Width / 3) - 3
                    CW = (Me.lstwiz2.Size.Width / 3) - 3
                    CW = (Me.lstWiz3.Size.Width / 3) - 3
                    CW = (Me.lstWiz4.Size.Width / 3) - 3
                    CW = (Me.LstWiz5.Size.Width / 3) - 3
                End If

            Case "-BM"
                ' Both width branches set the same font and the same half-width column, so
                ' Me.Size.Width does not change the result for "-BM".
                If Me.Size.Width = 800 Then

                    lstWiz1.Font = New Font("Arial", 7.75)
                    lstwiz2.Font = New Font("Arial", 7.75)
                    lstWiz3.Font = New Font("Arial", 7.75)
                    lstWiz4.Font = New Font("Arial", 7.75)
                    LstWiz5.Font = New Font("Arial", 7.75)

                    CW = (Me.lstWiz1.Size.Width / 2) - 3
                    CW = (Me.lstwiz2.Size.Width / 2) - 3
                    CW = (Me.lstWiz3.Size.Width / 2) - 3
                    CW = (Me.lstWiz4.Size.Width / 2) - 3
                    CW = (Me.LstWiz5.Size.Width / 2) - 3

                Else
                    lstWiz1.Font = New Font("Arial", 7.75)
                    lstwiz2.Font = New Font("Arial", 7.75)
                    lstWiz3.Font = New Font("Arial", 7.75)
                    lstWiz4.Font = New Font("Arial", 7.75)
                    LstWiz5.Font = New Font("Arial", 7.75)

                    CW = (Me.lstWiz1.Size.Width / 2) - 3
                    CW = (Me.lstwiz2.Size.Width / 2) - 3
                    CW = (Me.lstWiz3.Size.Width / 2) - 3
                    CW = (Me.lstWiz4.Size.Width / 2) - 3
                    CW = (Me.LstWiz5.Size.Width / 2) - 3

                End If

            ' For "-IT" the two width branches differ only in font: an exactly 800-pixel-wide form
            ' gets Arial 7.75, and any other width gets Verdana 9.
            Case "-IT"
                If Me.Size.Width = 800 Then

                    lstWiz1.Font = New Font("Arial", 7.75)
                    lstwiz2.Font = New Font("Arial", 7.75)
                    lstWiz3.Font = New Font("Arial", 7.75)
                    lstWiz4.Font = New Font("Arial", 7.75)
                    LstWiz5.Font = New Font("Arial", 7.75)

                    CW = (Me.lstWiz1.Size.Width / 2) - 3
                    CW = (Me.lstwiz2.Size.Width / 2) - 3
                    CW = (Me.lstWiz3.Size.Width / 2) - 3
                    CW = (Me.lstWiz4.Size.Width / 2) - 3
                    CW = (Me.LstWiz5.Size.Width / 2) - 3
                Else

                    lstWiz1.Font = New Font("verdana", 9)
                    lstwiz2.Font = New Font("Verdana", 9)
                    lstWiz3.Font = New Font("verdana", 9)
                    lstWiz4.Font = New Font("Verdana", 9)
                    LstWiz5.Font = New Font("Verdana", 9)

                    CW = (Me.lstWiz1.Size.Width / 2) - 3
                    CW = (Me.lstwiz2.Size.Width / 2) - 3
                    CW = (Me.lstWiz3.Size.Width / 2) - 3
                    CW = (Me.lstWiz4.Size.Width / 2) - 3
                    CW = (Me.LstWiz5.Size.Width / 2) - 3
                End If

        End Select

        ' An Industry value that matches no Case leaves CW at 0 and the fonts unchanged, and 0 is
        ' then written to every list.
        lstWiz1.ColumnWidth = CW
        lstwiz2.ColumnWidth = CW
        lstWiz3.ColumnWidth = CW
        lstWiz4.ColumnWidth = CW
        LstWiz5.ColumnWidth = CW

    End Sub

    Sub loadImprovingList()

        Try

            ' Resets the selection to the technical set, so Industry is "" and tableName is
            ' "TechParameter" before the sort menu handler runs.
            Me.rdoTechnical.Checked = True

            Industry = ""
            tableName = "TechParameter"
            ' PerformClick runs the sort menu item's Click handler, and that handler fills the
            ' list with the values set just above.
            MnuItemSortNumerically.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Clear_Item and Clear_ItemW have the same body. Each empties DefaultIPArray and shows the
    ''' suggested-principles labels again.
    ''' </summary>
    Private Sub Clear_Item()

        DefaultIPArray.Clear()
        lblSuggestedHeader.Visible = True
        lblSuggestedPrinciples.Visible = True

    End Sub

    Private Sub Clear_ItemW()

        DefaultIPArray.Clear()
        lblSuggestedHeader.Visible = True
        lblSuggestedPrinciples.Visible = True

    End Sub

    Private Sub ClearShockwaves()
        Dim i As Integer

        Try
            ' Both panels are emptied before FlushMemory, so the removed controls are no longer
            ' held by these panels when it runs.
            flpShock.Controls.Clear()
            flpShock2.Controls.Clear()
            FlushMemory()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    Private Sub ClearShockwavesW()
        Dim i As Integer

        Try
            ' This variant clears flpShock3 in place of flpShock, and clears flpShock2 like
            ' ClearShockwaves does.
            flpShock3.Controls.Clear()
            flpShock2.Controls.Clear()
            FlushMemory()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Compares every selected improving item with every selected stopping item by string equality
    ''' and adds each match to contradiction. If there is at least one match, the weight dialog is
    ''' shown and then check_syntax4 runs. Otherwise check_syntax5 runs.
    ''' </summary>
    Private Sub Weight_Principle()
        Dim selectedPrinciple1 As String
        Dim selectedPrinciple2 As String

        Dim selectedWeight As New frmWeightParameter

        Try
            'Check for Contradictions.
            For Each selectedPrinciple1 In Me.lstImproving.SelectedItems
                For Each selectedPrinciple2 In Me.lstStopping.SelectedItems
                    If selectedPrinciple1 = selectedPrinciple2 Then
                        ' A string selected in both lists is added once for each matching pair.
                        ' This method only adds to contradiction and never clears it, so Count
                        ' also includes entries left from earlier calls.
                        contradiction.Add(selectedPrinciple1)
                    End If
                Next
            Next

            If contradiction.Count > 0 Then
                selectedWeight.ShowDialog()
                check_syntax4()
            Else
                check_syntax5()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
        ' The dialog is disposed after the Try, so it is released even when an exception was
        ' caught and shown.
        selectedWeight.Dispose()

    End Sub

End Class
