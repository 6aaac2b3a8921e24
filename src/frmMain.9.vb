Imports System.Data.OleDb
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the details of one principle: it switches the tab control to its third page (index 2),
    ''' loads url in the embedded browser, and reads that principle's usernote into the note box.
    ''' The connection is opened just for the Fill and closed right after. Rows(0) requires the
    ''' Principles table to hold a row for principleID. An empty or NULL note becomes "" through
    ''' ToString, and the placeholder text is shown instead.
    ''' </summary>
    Public Sub openDetail(ByVal url As String, ByVal principleID As String)
        Dim DS As New System.Data.DataSet()
        Dim DA As New System.Data.OleDb.OleDbDataAdapter()
        MatrixModule1.principleIDhelp = principleID
        Tab2.SelectedIndex = 2
        webBrowserInformation.Navigate(url)
        oledbConn.Open()
        Dim noteSQL As String = "SELECT usernote FROM Principles where principleID=" & principleID & ""
        DA.SelectCommand = New System.Data.OleDb.OleDbCommand(noteSQL, oledbConn)
        DS.Clear()
        DA.Fill(DS)
        oledbConn.Close()
        txtUserNote.Text = DS.Tables(0).Rows(0).Item("usernote").ToString
        If txtUserNote.Text = "" Then
            txtUserNote.Text = "<Add your note here>"
        End If
        webBrowserInformation.BringToFront()

    End Sub
    ''' <summary>
    ''' Switches both parameter lists to alphabetical order and moves the menu check mark from the
    ''' numeric item to this one, so only one sort option is marked. Any error is shown in a message
    ''' box with the information icon and an OK button.
    ''' </summary>
    Private Sub SortByAlphabetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemSortAlphabetically.Click
        Try

            ' Selections are cleared before Sorted is set, because setting Sorted to True reorders
            ' the items in place.
            lstImproving.ClearSelected()
            lstStopping.ClearSelected()
            lstImproving.Sorted = True
            lstStopping.Sorted = True
            MnuItemSortNumerically.Checked = False
            MnuItemSortAlphabetically.Checked = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form to an empty session. It clears the note, the browser page and both list
    ''' selections, returns the labels to the "nothing selected" state, and empties the shared
    ''' weight, contradiction, principle and default lists. The industry and language handlers also
    ''' call it, so any state added to a session should be reset here too.
    ''' </summary>
    Private Sub MnuItemNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemNew.Click
        Try
            webBrowserInformation.DocumentText = ""
            txtUserNote.Text = ""
            lstImproving.ClearSelected()
            lstStopping.ClearSelected()
            MnuItemSaveResults.Enabled = True
            lblImprovingHeader.Visible = True
            lblNoImproving.Visible = True
            lblSelectedImproving.Visible = False
            lblStoppingHeader.Visible = True
            lblNoStopping.Visible = True
            lblSelectedStopping.Visible = False
            lblSuggestedPrinciples.Visible = False
            lblSuggestedHeader.Visible = False
            lblNoSelection.Visible = False
            lblAlwaysHeader.Visible = False
            lblAlways.Visible = False
            MnuItemSpecialPrinciples.Checked = False
            ' These collections are filled elsewhere from the current selection. Emptying them
            ' keeps values from an earlier problem out of the next one.
            weight_value_improving.Clear()
            weight_value_stopping.Clear()
            contradiction.Clear()
            principleArray.Clear()
            ClearShockwaves()
            Weight_Factor_Stopping.Clear()
            weight_value_stopping.Clear()
            DefaultIPArray.Clear()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' A right click opens the improving context menu. A left click shows the description of the
    ''' item under the pointer.
    ''' </summary>
    Private Sub lstImproving_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstImproving.MouseDown
        Dim position As Point
        Select Case e.Button
            Case MouseButtons.Right
                ' Show(Point) takes screen coordinates. The click's position inside the list is
                ' converted to screen coordinates.
                position = lstImproving.PointToScreen(New Point(e.X, e.Y))
                ContextMenuStrip1.Show(position)
            Case MouseButtons.Left
                txtBoxDesc.Visible = True
                ' tempS is the item text saved by the last MouseMove over a list, so this depends
                ' on a MouseMove having set it before the click. It can hold an item from either
                ' list, whichever was hovered last.
                txtBoxDesc.Text = getDesc(tempS)

        End Select

    End Sub
    ''' <summary>
    ''' Works like the improving list's MouseDown, but opens the stopping context menu at the
    ''' pointer.
    ''' </summary>
    Private Sub lstStopping_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstStopping.MouseDown
        Dim position As Point
        Select Case e.Button
            Case MouseButtons.Right
                position = lstStopping.PointToScreen(New Point(e.X, e.Y))
                ContextMenuStrip2.Show(position)
            Case MouseButtons.Left
                txtBoxDesc.Visible = True
                txtBoxDesc.Text = getDesc(tempS)

        End Select
    End Sub
    ''' <summary>
    ''' Saves the text of the item under the pointer in the shared field tempS, which the MouseDown
    ''' handlers pass to getDesc. IndexFromPoint returns -1 when the pointer is not over an item,
    ''' and in that case tempS keeps its previous value.
    ''' </summary>
    Private Sub lstImproving_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstImproving.MouseMove

        Dim strItem As String
        Dim p As New Point(e.X, e.Y)
        Dim indexC As Integer = lstImproving.IndexFromPoint(p)
        Dim g As Graphics

        If indexC > -1 Then
            strItem = lstImproving.Items.Item(indexC).ToString
            g = lstImproving.CreateGraphics

            tempS = strItem
            g.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Looks up the tooltip text for a parameter description. Industry picks the table, and
    ''' language is appended to the column name. For example, Industry "-BM" with language "GER"
    ''' queries BizManParameter WHERE ParameterDescGER = ?. The result is the parameter, a newline,
    ''' then the tooltip. An Industry value outside the three cases returns "" without touching the
    ''' database. A description with no matching row makes Rows(0) raise an exception, and the
    ''' connection is closed all the same.
    ''' </summary>
    Public Function getDesc(ByVal Parameter As String) As String
        Dim MyCommand As New OleDbCommand
        Dim MyDataAdapter As New OleDbDataAdapter
        Dim MyDataSet As New DataSet
        MyCommand = oledbConn.CreateCommand()
        Dim desc As String = ""
        Try
            Select Case Industry
                Case ""
                    ' The table and column names are built into the SQL text. The parameter value is
                    ' bound through the ? placeholder, which OLE DB fills by position, not by the
                    ' @Parameter name.
                    oledbstr = "SELECT ParameterTooltip FROM TechParameter WHERE ParameterDesc" + language + " = ?"
                    oledbConn.Open()
                    MyCommand.CommandText = oledbstr
                    MyCommand.Parameters.AddWithValue("@Parameter", Parameter)
                    MyDataAdapter.SelectCommand = MyCommand
                    MyDataSet.Clear()
                    MyDataAdapter.Fill(MyDataSet)
                    desc = Parameter & Environment.NewLine + MyDataSet.Tables(0).Rows(0).Item("ParameterTooltip")
                    oledbConn.Close()
                Case "-BM"
                    oledbstr = "SELECT ParameterTooltip FROM BizManParameter WHERE ParameterDesc" + language + " = ?"
                    oledbConn.Open()
                    MyCommand.CommandText = oledbstr
                    MyCommand.Parameters.AddWithValue("@Parameter", Parameter)
                    MyDataAdapter.SelectCommand = MyCommand
                    MyDataSet.Clear()
                    MyDataAdapter.Fill(MyDataSet)
                    desc = Parameter & Environment.NewLine + MyDataSet.Tables(0).Rows(0).Item("ParameterTooltip")
                    oledbConn.Close()
                Case "-IT"
                    oledbstr = "SELECT ParameterTooltip FROM InfoTechParameter WHERE ParameterDesc" + language + " = ?"
                    oledbConn.Open()
                    MyCommand.CommandText = oledbstr
                    MyCommand.Parameters.AddWithValue("@Parameter", Parameter)
                    MyDataAdapter.SelectCommand = MyCommand
                    MyDataSet.Clear()
                    MyDataAdapter.Fill(MyDataSet)
                    desc = Parameter & Environment.NewLine + MyDataSet.Tables(0).Rows(0).Item("ParameterTooltip")
                    oledbConn.Close()
            End Select
        Finally
            oledbConn.Close()
        End Try

        Return desc
    End Function
    ''' <summary>
    ''' Runs whenever the improving selection changes. It throws away the weights and contradictions
    ''' worked out for the old selection, hides the old suggestions through ChangeView, and shows
    ''' the selected names joined by " and ".
    ''' </summary>
    Private Sub lstImproving_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstImproving.SelectedIndexChanged

        Try

            weight_value_improving.Clear()
            weight_value_stopping.Clear()
            contradiction.Clear()
            ChangeView()
            If lstImproving.SelectedIndices.Count > 0 Then
                lblNoSelection.Visible = False
                lblSelectedImproving.Visible = True
                lblNoImproving.Visible = False
                Dim Values As New Text.StringBuilder
                Dim value As String
                For Each value In lstImproving.SelectedItems
                    Values.Append(value)
                    Values.Append(" and ")
                Next
                ' Every item adds a trailing " and " (5 characters), so the last one is cut off.
                ' For example, "Speed and Weight and " becomes "Speed and Weight". This branch
                ' runs only when at least one item is selected, so the length is always 5 or more.
                Values.Remove(Values.Length - 5, 5)
                lblSelectedImproving.Text = Values.ToString
            Else
                lblNoImproving.Visible = True
                lblSelectedImproving.Text = ""
                lblSelectedImproving.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Hides earlier results. It empties the suggested-principles and always-applicable labels,
    ''' keeps both parameter headers visible, and leaves the suggested header hidden.
    ''' </summary>
    Private Sub ChangeView()
        lblImprovingHeader.Visible = True
        lblStoppingHeader.Visible = True
        lblSuggestedHeader.Visible = True
        lblSuggestedPrinciples.Text = ""
        lblSuggestedPrinciples.Visible = True
        lblSuggestedHeader.Visible = False
        lblAlwaysHeader.Visible = False
        lblAlways.Text = ""
        lblAlways.Visible = False
    End Sub

    ''' <summary>
    ''' Works like the improving list's MouseMove: saves the hovered stopping item in tempS for the
    ''' MouseDown handlers.
    ''' </summary>
    Private Sub lstStopping_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstStopping.MouseMove
        Dim strItem As String
        Dim p As New Point(e.X, e.Y)
        Dim indexC As Integer = lstStopping.IndexFromPoint(p)
        Dim g As Graphics

        If indexC > -1 Then
            strItem = lstStopping.Items.Item(indexC).ToString
            g = lstStopping.CreateGraphics
            tempS = strItem
            g.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Works like the improving handler: resets the derived lists and the result view, then shows
    ''' the selected stopping parameters joined by " and ".
    ''' </summary>
    Private Sub lstStopping_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstStopping.SelectedIndexChanged

        Try
            weight_value_improving.Clear()
            weight_value_stopping.Clear()
            contradiction.Clear()
            ChangeView()
            If lstStopping.SelectedIndices.Count > 0 Then
                lblNoSelection.Visible = False
                lblSelectedStopping.Visible = True
                lblNoStopping.Visible = False
                Dim Values As New Text.StringBuilder
                Dim value As String
                For Each value In lstStopping.SelectedItems
                    Values.Append(value)
                    Values.Append(" and ")
                Next
                ' The branch runs only when at least one item is selected, so removing the last 5
                ' characters always cuts off exactly the final " and ".
                Values.Remove(Values.Length - 5, 5)
                lblSelectedStopping.Text = Values.ToString
            Else
                lblNoStopping.Visible = True
                lblSelectedStopping.Text = ""
                lblSelectedStopping.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds Weight_Factor_Improving from the current selection, so it holds exactly the
    ''' selected names, and then opens the weighting dialog modally. ShowDialog blocks until the
    ''' dialog closes. With nothing selected, only a message is shown.
    ''' </summary>
    Private Sub ChangeWeightFactorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeWeightFactorToolStripMenuItem1.Click

        Dim wf As New frmWeightImproving
        Try

            If lstImproving.SelectedItems.Count > 0 Then
                Weight_Factor_Improving.Clear()
                Dim value As String
                For Each value In lstImproving.SelectedItems
                    Weight_Factor_Improving.Add(value)
                Next
                wf.ShowDialog()
            Else
                MsgBox("Sorry,you are not allow to change the weight of improving parameter without selecting it", MsgBoxStyle.Information, "Matrix+")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the improving weight handler for the stopping list, using
    ''' Weight_Factor_Stopping and frmWeightStopping.
    ''' </summary>
    Private Sub ChangeWeightFactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeWeightFactorToolStripMenuItem.Click
        Dim st As New frmWeightStopping
        Try
            If lstStopping.SelectedItems.Count > 0 Then
                Weight_Factor_Stopping.Clear()
                Dim value As String
                For Each value In lstStopping.SelectedItems
                    Weight_Factor_Stopping.Add(value)
                Next
                st.ShowDialog()
            Else
                MsgBox("Sorry,you are not allow to change the weight of stopping parameter without selecting it", MsgBoxStyle.Information, "Matrix+")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub


    ''' <summary>
    ''' Pressing Enter in the search box runs the same handler as the search button. The
    ''' KeyEventArgs is passed on as its EventArgs.
    ''' </summary>
    Private Sub txtBoxSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBoxSearch.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                GlassButton4_Click(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Switches to business parameters. Industry "-BM" makes getDesc read BizManParameter, and
    ''' tableName is set to the same table before the numeric sort handler runs. The session is then
    ''' reset and the lists are sorted again.
    ''' </summary>
    Private Sub rdoBizMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBizMan.Click
        Try
            ' The height is rounded down to a multiple of 17 and divided by 17, so 17 rows fill
            ' the list with no partial row. For example, a height of 350 gives (350 - 10) / 17 =
            ' 20 pixels per item.
            lstImproving.ItemHeight = (lstImproving.Height - lstImproving.Height Mod 17) / 17
            lstStopping.ItemHeight = (lstStopping.Height - lstStopping.Height Mod 17) / 17

            rdoBizMan.Checked = True
            Industry = "-BM"
            tableName = "BizManParameter"
            MnuItemSpecialPrinciples.Enabled = True
            SortParametersNumericallyToolStripMenuItem_Click(sender, e)

            ' The same item-height sizing is applied again after the sort handler has run.
            lstImproving.ItemHeight = (lstImproving.Height - lstImproving.Height Mod 17) / 17
            lstStopping.ItemHeight = (lstStopping.Height - lstStopping.Height Mod 17) / 17

            MnuItemNew_Click(sender, e)
            SortParametersNumericallyToolStripMenuItem_Click(sender, e)

            txtBoxDesc.Visible = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    ''' <summary>
    ''' Works like the business handler, but for IT parameters: Industry "-IT" and table
    ''' InfoTechParameter, with the lists sized for 11 rows. For example, a height of 350 gives (350
    ''' - 9) / 11 = 31 pixels per item.
    ''' </summary>
    Private Sub rdoIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIT.Click
        Try
            lstImproving.ItemHeight = (lstImproving.Height - lstImproving.Height Mod 11) / 11
            lstStopping.ItemHeight = (lstStopping.Height - lstStopping.Height Mod 11) / 11

            rdoIT.Checked = True
            Industry = "-IT"
            tableName = "InfoTechParameter"
            MnuItemSpecialPrinciples.Enabled = True
            SortParametersNumericallyToolStripMenuItem_Click(sender, e)
            lstImproving.ItemHeight = (lstImproving.Height - lstImproving.Height Mod 11) / 11
            lstStopping.ItemHeight = (lstStopping.Height - lstStopping.Height Mod 11) / 11
            MnuItemNew_Click(sender, e)
            SortParametersNumericallyToolStripMenuItem_Click(sender, e)

            txtBoxDesc.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    ''' <summary>
    ''' Switches to English. An empty language suffix makes getDesc read the plain ParameterDesc
    ''' column, and parameterLanguage becomes "parameterDesc". The interface texts are reloaded for
    ''' "en", both lists are emptied, the session is reset, and the numeric sort handler is run.
    ''' </summary>
    Private Sub MnuItemEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemEnglish.Click
        Try
            language = ""
            parameterLanguage = "parameterDesc" + language
            ApplyLocale("en")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()
            MnuItemNew_Click(sender, e) 'clear all principle related 
            MnuItemSortNumerically.PerformClick()

            ' Restoring the window and then maximizing it again resizes the form, which lays the
            ' controls out again after their resources changed.
            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks every item in the language drop-down and then checks the clicked one, so exactly
    ''' one language is marked. The For Each converts each drop-down item to ToolStripMenuItem, so
    ''' every entry in that drop-down must be of that type.
    ''' </summary>
    Private Sub markLanguage(ByRef selectedMenuItem As ToolStripMenuItem)
        Dim menuItem As ToolStripMenuItem
        For Each menuItem In MnuItemLanguage.DropDownItems
            menuItem.Checked = False
        Next
        selectedMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' Reloads the texts and layout values stored in the form's resources for the given culture
    ''' name. "$this" is the resource key for the form itself. Values missing for that culture fall
    ''' back to the neutral resources.
    ''' </summary>
    Private Sub ApplyLocale(ByVal locale_name As String)
        ' Make the CultureInfo.
        Dim culture_info As New Globalization.CultureInfo _
            (locale_name)

        ' Create the component resource manager.
        Dim component_resource_manager As ComponentModel.ComponentResourceManager = _
         New ComponentModel.ComponentResourceManager(Me.GetType)

        ' Set the CultureInfo into the current thread.
        System.Threading.Thread.CurrentThread.CurrentUICulture = _
            culture_info

        ' Apply the CultureInfo to all controls on the form.
        component_resource_manager.ApplyResources(Me, "$this", _
            culture_info)
        ' Only top-level controls are listed here. ApplyLocaleToControl walks each control's
        ' children recursively.
        Dim ctl As Control
        For Each ctl In Me.Controls
            ApplyLocaleToControl(ctl, component_resource_manager, _
                culture_info)
        Next ctl
        Dim f1String As New Resources.ResourceManager("Localized.frmMain", Me.GetType().Assembly)
    End Sub

    ''' <summary>
    ''' Applies resources to one control under its Name key, then goes down one level. Menu items of
    ''' a MenuStrip are not in its Controls collection, so they are reached through Items instead.
    ''' The loop variable is typed ToolStripMenuItem, so every top-level item in the strip must be
    ''' of that type.
    ''' </summary>
    Private Sub ApplyLocaleToControl(ByVal ctl As Control, ByVal _
        component_resource_manager As ComponentModel.ComponentResourceManager, ByVal culture_info As _
        Globalization.CultureInfo)
        ' Apply the CultureInfo to the control itself.
        component_resource_manager.ApplyResources(ctl, ctl.Name, _
            culture_info)

        Dim menu_strip As MenuStrip = TryCast(ctl, MenuStrip)
        If Not menu_strip Is Nothing Then
            Dim item As ToolStripMenuItem
            For Each item In menu_strip.Items
                ApplyLocaleToToolStripItem(item, _
                    component_resource_manager, culture_info)
            Next item

        Else
            ' Apply the CultureInfo to the control's children.
            Dim child_ctl As Control
            For Each child_ctl In ctl.Controls
                ApplyLocaleToControl(child_ctl, _
                    component_resource_manager, culture_info)
            Next child_ctl
        End If
    End Sub

    ''' <summary>
    ''' Applies resources to a menu item under its Name key, then recurses into its drop-down items.
    ''' Those children are typed as ToolStripItem, so separators and other item kinds are handled as
    ''' well.
    ''' </summary>
    Private Sub ApplyLocaleToToolStripItem(ByVal item As ToolStripItem, ByVal _
        component_resource_manager As ComponentModel.ComponentResourceManager, ByVal culture_info As _
        Globalization.CultureInfo)
        ' Apply the CultureInfo to the menu item itself.
        component_resource_manager.ApplyResources(item, item.Name, _
            culture_info)


        ' See if this is a ToolStripMenuItem.
        Dim tool_strip_menu_item As ToolStripMenuItem = _
            TryCast(item, ToolStripMenuItem)
        If Not tool_strip_menu_item Is Nothing Then
            Dim child_item As ToolStripItem
            For Each child_item In tool_strip_menu_item.DropDownItems
                ApplyLocaleToToolStripItem(child_item, _
                    component_resource_manager, culture_info)
            Next child_item
        End If
    End Sub

    ''' <summary>
    ''' Switches the data language to Chinese. With suffix "CHI", getDesc reads ParameterDescCHI.
    ''' It applies the UI culture "zh-CHS" as the start does; parameterLanguage is not set and keeps
    ''' its previous value. Both lists are set to an 8-point font before they are emptied, the
    ''' session is reset, and the lists are refilled through the numeric sort handler.
    ''' </summary>
    Private Sub MnuItemChinese_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemChinese.Click
        Try
            language = "CHI"
            ApplyLocale("zh-CHS")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()
            lstImproving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
            lstStopping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)

            MnuItemNew_Click(sender, e) 'clear all principle related 
            MnuItemSortNumerically.PerformClick()
            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    ''' <summary>
    ''' Switches to German, following the same steps as the English handler with suffix "GER" and
    ''' culture "de". ClearShockwaves runs here and again inside MnuItemNew_Click.
    ''' </summary>
    Private Sub MnuItemGerman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemGerman.Click
        Try
            language = "GER"
            parameterLanguage = "parameterDesc" + language
            ApplyLocale("de")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()


            ClearShockwaves()
            MnuItemNew_Click(sender, e) 'clear all principle related 

            MnuItemSortNumerically.PerformClick()

            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Switches to Japanese, following the same steps as the German handler with suffix "JAP" and
    ''' culture "ja".
    ''' </summary>
    Private Sub MnuItemJapan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemJapanese.Click
        Try
            language = "JAP"
            parameterLanguage = "parameterDesc" + language
            ApplyLocale("ja")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()


            ClearShockwaves()
            MnuItemNew_Click(sender, e)
            MnuItemSortNumerically.PerformClick()
            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Switches to Turkish, following the same steps as the German handler with suffix "TUR" and
    ''' culture "tr".
    ''' </summary>
    Private Sub MnuItemTurkish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuItemTurkish.Click
        Try
            language = "TUR"
            parameterLanguage = "parameterDesc" + language
            ApplyLocale("tr")
            markLanguage(sender)
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()


            ClearShockwaves()
            MnuItemNew_Click(sender, e)
            MnuItemSortNumerically.PerformClick()
            Me.WindowState = FormWindowState.Normal
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

End Class
