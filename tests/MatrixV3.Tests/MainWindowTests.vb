''' <summary>The jobs of the main window, each from its menu item, button or list as a user reaches it.</summary>
<Collection("Window thread")>
Public Class MainWindowTests

    ''' <summary>
    ''' Selects a tab by its position, then pumps the message queue so the handlers that the change
    ''' triggers run before the test goes on. Following the captions FormsTests asserts, 0 is
    ''' Matrix, 2 Information, 3 Settings and 4 Search.
    ''' </summary>
    Private Shared Sub Page(ByVal index As Integer)
        Main.Tab2.SelectedIndex = index
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Builds a single-click event 2 pixels inside the left edge and at the vertical middle of the
    ''' rectangle. For an item rectangle at X 0, Y 15, height 15, the point is (2, 22), inside that
    ''' item rather than on its border with the next one.
    ''' </summary>
    Private Shared Function Mouse(ByVal button As MouseButtons, ByVal at As Rectangle) As MouseEventArgs
        Return New MouseEventArgs(button, 1, at.X + 2, at.Y + at.Height \ 2, 0)
    End Function

    ''' <summary>
    ''' Splits a comma-separated label text into trimmed entries, so "27, 3, 10" gives "27", "3" and
    ''' "10", and element 0 is the first id shown.
    ''' </summary>
    Private Shared Function Lines(ByVal text As String) As String()
        Return text.Split(","c).Select(Function(p) p.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub DomainsLoadTheirParametersInTheOrderTheViewMenuSays()
        ' Choosing the business domain reloads the improving list from BizManParameter, so the
        ' item count matches the table's row count as text and Cost leads in the default order.
        ' Sorting alphabetically must give current-culture order and uncheck the numeric item.
        ' Clicking the numeric item puts Cost back first, checked on the worsening list so both
        ' lists are seen to follow the menu.
        OnUi(
            Sub()
                Page(0)
                Main.rdoBizMan.PerformClick()
                Assert.Equal(Db.Value("SELECT count(*) FROM BizManParameter"), Main.lstImproving.Items.Count.ToString())
                Assert.Equal("Cost", Texts(Main.lstImproving)(0))
                Main.MnuItemSortAlphabetically.PerformClick()
                Dim sorted As List(Of String) = Texts(Main.lstImproving)
                Assert.Equal(sorted.OrderBy(Function(t) t, StringComparer.CurrentCulture).ToList(), sorted)
                Assert.NotEqual("Cost", sorted(0))
                Assert.False(Main.MnuItemSortNumerically.Checked)
                Main.MnuItemSortNumerically.PerformClick()
                Assert.Equal("Cost", Texts(Main.lstStopping)(0))

                ' pointing at a parameter, then clicking it, shows its description
                Dim revenue As Rectangle = Main.lstImproving.GetItemRectangle(1)
                ' A move over item 1 and then a left press is how the description box is reached.
                ' Its text is the item name, a newline, then the tooltip column for ParameterID 2,
                ' so item 1 in numeric order is the parameter with ID 2.
                Raise(Main.lstImproving, "OnMouseMove", Mouse(MouseButtons.None, revenue))
                Raise(Main.lstImproving, "OnMouseDown", Mouse(MouseButtons.Left, revenue))
                Assert.Equal("Revenue" & Environment.NewLine & Db.Value("SELECT ParameterTooltip FROM BizManParameter WHERE ParameterID=2"), Main.txtBoxDesc.Text)
                ' Each domain radio reloads both lists: IT puts Response time first, and Technical
                ' has 39 parameters, a count the big-list and matrix tests below also expect.
                Main.rdoIT.PerformClick()
                Assert.Equal("Response time", Texts(Main.lstStopping)(0))
                Main.rdoTechnical.PerformClick()
                Assert.Equal(39, Main.lstImproving.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub KeywordSearchFillsTheThreeListsAndRefusesDigits()
        ' A search term fills three lists. ListBox3 and ListBox2 both receive the three energy
        ' parameters in the same order, while ListBox1 shows a single placeholder entry when it
        ' has no match.
        OnUi(
            Sub()
                Page(4)
                Main.txtBoxSearch.Text = "energy"
                Main.btnSearch.PerformClick()
                Dim energy() As String = {"Use of energy by moving object", "Use of energy by stationary object", "Loss of energy"}
                Assert.Equal(energy, Texts(Main.ListBox3))
                Assert.Equal({"No keywords found"}, Texts(Main.ListBox1))
                Assert.Equal(energy, Texts(Main.ListBox2))

                Main.txtBoxSearch.Text = "Market"
                ' Enter in the search box runs the same search as the button and replaces
                ' ListBox1's placeholder with the two market parameters.
                Raise(Main.txtBoxSearch, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal({"Time to market", "Market share"}, Texts(Main.ListBox1))

                ' A term containing a digit is refused with exactly one message. The check after
                ' the Using block shows ListBox1 still holds what the Enter search left there.
                Using dialogs As New Dialogs
                    Main.txtBoxSearch.Text = "speed2"
                    Main.btnSearch.PerformClick()
                    Assert.Equal({"The search keywords only allow alphabet"}, dialogs.Messages)
                End Using
                Assert.Equal({"Time to market", "Market share"}, Texts(Main.ListBox1))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheBigListBringsItsChoiceBack()
        ' OnShown runs when frmBigList appears, so the test acts inside the dialog. The big list
        ' must hold all 39 technical parameters with the main list's selection carried over. After
        ' Shape is added and GlassButton1 is clicked, both choices must be selected back in
        ' lstImproving.
        OnUi(
            Sub()
                Page(0)
                Main.rdoTechnical.PerformClick()
                SelectItems(Main.lstImproving, "Speed")
                Using dialogs As New Dialogs
                    dialogs.OnShown(GetType(frmBigList)) =
                        Sub(f)
                            Dim big As frmBigList = CType(f, frmBigList)
                            Assert.Equal(39, big.ListBox1.Items.Count)
                            Assert.Equal({"Speed"}, big.ListBox1.SelectedItems.Cast(Of String).ToArray())
                            big.ListBox1.SelectedIndex = big.ListBox1.Items.IndexOf("Shape")
                            big.GlassButton1.PerformClick()
                        End Sub
                    Main.Button1.PerformClick()
                End Using
                Assert.Equal({"Speed", "Shape"}, Main.lstImproving.SelectedItems.Cast(Of String).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub LanguagesReloadTheListsAndThePrincipleNames()
        OnUi(
            Sub()
                Page(0)
                Main.rdoTechnical.PerformClick()
                ' German must reload the technical parameter names and the menu and tab captions,
                ' and leave only the German item checked. The Finally clicks English even when an
                ' assertion fails, so later tests that compare English texts don't start in
                ' German.
                Try
                    Main.MnuItemGerman.PerformClick()
                    Assert.Equal("Gewicht des bewegten Objekts", Texts(Main.lstImproving)(0))
                    Assert.Equal({Main.MnuItemGerman}, Main.MnuItemLanguage.DropDownItems.Cast(Of ToolStripMenuItem).Where(Function(m) m.Checked).ToArray())
                    Assert.Equal({"&Datei", "Assistent"}, {Main.MnuItemFile.Text, Main.TabWizard.Text})
                    SelectItems(Main.lstImproving, "Geschwindigkeit")
                    Main.GlassButton1.PerformClick()
                    ' After processing, the first tile in flpShock names the first id in
                    ' lblSuggestedPrinciples. Its label is the id, " - ", then the German
                    ' technical name from Principles, and its help file must exist on disk.
                    Dim first As shockbutton = CType(Main.flpShock.Controls(0), shockbutton)
                    Dim id As String = Lines(Main.lblSuggestedPrinciples.Text)(0)
                    Assert.Equal(id & " - " & Db.Value("SELECT PrincipleNameTechGER FROM Principles WHERE PrincipleID=" & id), first.lblPrincipleName.Text)
                    Assert.True(File.Exists(first.helpFile))

                    ' The French radio on the Settings page is a second route to the language. It
                    ' must check the French menu item and clear German, so the radio and the menu
                    ' keep one selection between them.
                    Page(3)
                    Main.rdoFrench.PerformClick()
                    Assert.Equal("Poids de l'objet mobile", Texts(Main.lstStopping)(0))
                    Assert.True(Main.FrenchToolStripMenuItem.Checked)
                    Assert.False(Main.MnuItemGerman.Checked)
                Finally
                    Main.MnuItemEnglish.PerformClick()
                End Try
                ' Once English is restored, both the list texts and the captions must be back,
                ' which proves the language switch is reversible.
                Assert.Equal("Weight of moving object", Texts(Main.lstImproving)(0))
                Assert.Equal({"&File", "Wizard"}, {Main.MnuItemFile.Text, Main.TabWizard.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub TheMatrixMenuSwitchesTheDatabase()
        OnUi(
            Sub()
                Try
                    ' M2003selection must point the shared connection at the
                    ' matrixPlusDotNetDB03.mdb file and uncheck M2010selection, and the reloaded
                    ' list must still hold 39 parameters. The Finally selects M2010selection again
                    ' so later tests query matrixPlusDotNetDB.mdb.
                    Main.M2003selection.PerformClick()
                    Assert.EndsWith("matrixPlusDotNetDB03.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD", oledbConn.ConnectionString)
                    Assert.False(Main.M2010selection.Checked)
                    Assert.Equal(39, Main.lstImproving.Items.Count)
                Finally
                    Main.M2010selection.PerformClick()
                End Try
                Assert.Contains("matrixPlusDotNetDB.mdb", oledbConn.ConnectionString)
            End Sub)
    End Sub

    <Fact>
    Public Sub ACaseIsSavedClearedAndReplayed()
        OnUi(
            Sub()
                Page(0)
                Main.rdoTechnical.PerformClick()
                ' The case file gets a random temp name so repeated runs don't collide, and the
                ' Finally deletes it whatever the outcome.
                Dim file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".mtx")
                Try
                    SelectItems(Main.lstImproving, "Speed", "Force")
                    SelectItems(Main.lstStopping, "Shape")
                    Main.GlassButton1.PerformClick()
                    Dim ranked As String = Main.lblSuggestedPrinciples.Text
                    Using dialogs As New Dialogs
                        dialogs.FileName = file
                        Main.MnuItemSaveResults.PerformClick()
                        Assert.Equal({"Case successfully saved in file: " & file}, dialogs.Messages)
                    End Using
                    ' The saved text is pipe-delimited, with the improving IDs comma-joined and
                    ' then the worsening IDs: Speed 9 and Force 10 against Shape 12 give
                    ' "|9,10|12|".
                    Assert.Equal("|9,10|12|", IO.File.ReadAllText(file).Trim())

                    ' New must clear the selections and hide the ranked label, so the reopened
                    ' file is seen to restore state rather than find it still there.
                    Main.MnuItemNew.PerformClick()
                    Assert.Equal(0, Main.lstImproving.SelectedItems.Count)
                    Assert.False(Main.lblSuggestedPrinciples.Visible)

                    ' A file that fails after its improving field must not shift the next file's fields.
                    IO.File.WriteAllText(file, "|9|99|")
                    ' In "|9|99|" the improving id 9 exists but 99 matches no parameter. Exactly
                    ' one message must start with the failure prefix, and the following valid open
                    ' is then checked for both selections and the same ranked text as before
                    ' saving.
                    Using dialogs As New Dialogs
                        dialogs.FileName = file
                        Main.MnuItemOpen.PerformClick()
                        Assert.StartsWith("Failed to load the file due to", Assert.Single(dialogs.Messages))
                    End Using
                    IO.File.WriteAllText(file, "|9,10|12|")
                    Using dialogs As New Dialogs
                        dialogs.FileName = file
                        Main.MnuItemOpen.PerformClick()
                        Assert.Empty(dialogs.Messages)
                    End Using
                    Assert.Equal({"Speed", "Force"}, Main.lstImproving.SelectedItems.Cast(Of String).ToArray())
                    Assert.Equal({"Shape"}, Main.lstStopping.SelectedItems.Cast(Of String).ToArray())
                    Assert.Equal(ranked, Main.lblSuggestedPrinciples.Text)
                Finally
                    IO.File.Delete(file)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        ' Answered No, Exit must ask exactly once and leave the window visible, so the question
        ' comes before anything closes.
        OnUi(
            Sub()
                Using dialogs As New Dialogs
                    dialogs.Reply = DialogResult.No
                    Main.MnuItemExit.PerformClick()
                    Assert.Equal({"Do you want to Exit?"}, dialogs.Messages)
                End Using
                Assert.True(Main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ThePrinciplesBrowserOpensADetailWhoseNoteIsSavedAndRestored()
        OnUi(
            Sub()
                ' The browser holds 40 tiles named txtFB1 to txtFB40, found by name through nested
                ' controls, and each shows the technical name of the principle with the same ID.
                ' Clicking tile 15 must switch to the Information page with the placeholder note.
                Main.PrinciplesToolStripMenuItem.PerformClick()
                Dim tiles As frm40 = Matrix_V3.My.MyProject.Forms.frm40
                For id As Integer = 1 To 40
                    Assert.Equal(Db.Value("SELECT PrincipleNameTech FROM Principles WHERE PrincipleID=" & id), tiles.Controls.Find("txtFB" & id, True)(0).Text)
                Next
                Raise(tiles.txtFB15, "OnClick", EventArgs.Empty)
                Assert.Equal(2, Main.Tab2.SelectedIndex)
                Assert.Equal("<Add your note here>", Main.txtUserNote.Text)
                ' A saved note is checked in two places: the usernote column of Principles, and
                ' userdata.usn in the application folder, which Deserialize reads back as a
                ' DataTable with id and usernote columns, the id compared as text.
                Dim userdata As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "userdata.usn")
                Try
                    Using dialogs As New Dialogs
                        dialogs.Reply = DialogResult.Yes
                        Main.txtUserNote.Text = "Let the frame change shape"
                        ' Modified is set after the Text assignment because a Text change made
                        ' from code does not count as an edit.
                        Main.txtUserNote.Modified = True
                        Main.GlassButton6.PerformClick()
                        Assert.Equal({"Do you want to save this data?", "Data Saved."}, dialogs.Messages)
                    End Using
                    Assert.Equal("Let the frame change shape", Db.Value("SELECT usernote FROM Principles WHERE PrincipleID=15"))
                    Using saved As New FileStream(userdata, FileMode.Open)
                        Dim notes As DataTable = Main.Deserialize(saved)
                        Assert.Equal("Let the frame change shape", notes.Select("id = '15'")(0)("usernote"))
                    End Using

                    ' GlassButton10 answered Yes must drop the unsaved scribble and bring back the
                    ' stored note.
                    Using dialogs As New Dialogs
                        dialogs.Reply = DialogResult.Yes
                        Main.txtUserNote.Text = "scribble"
                        Main.GlassButton10.PerformClick()
                    End Using
                    Assert.Equal("Let the frame change shape", Main.txtUserNote.Text)
                Finally
                    ' The Finally saves an empty note the same way, so the table and file hold no
                    ' note for principle 15 even after a failed assertion, and it hides the
                    ' browser, which is a shared default instance.
                    Using dialogs As New Dialogs
                        dialogs.Reply = DialogResult.Yes
                        Main.txtUserNote.Text = ""
                        Main.txtUserNote.Modified = True
                        Main.GlassButton6.PerformClick()
                    End Using
                    tiles.Hide()
                End Try
                Assert.Equal("", Db.Value("SELECT usernote FROM Principles WHERE PrincipleID=15"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PointingAtAResultTileOpensItsPrincipleAndItsDetail()
        ' Hovering the name label of the first result tile opens frmPrinciple. For Speed against
        ' Force that tile is principle 27, and clicking the popup's label must move to the
        ' Information page and set the shared principleIDhelp to "27". The name is captured so it
        ' can be asserted after the Using ends.
        OnUi(
            Sub()
                Page(0)
                Main.rdoTechnical.PerformClick()
                SelectItems(Main.lstImproving, "Speed")
                SelectItems(Main.lstStopping, "Force")
                Main.GlassButton1.PerformClick()
                Dim tile As shockbutton = CType(Main.flpShock.Controls(0), shockbutton)
                Dim shownName As String = Nothing
                Using dialogs As New Dialogs
                    dialogs.OnShown(GetType(frmPrinciple)) =
                        Sub(f)
                            Dim popup As frmPrinciple = CType(f, frmPrinciple)
                            shownName = popup.Label1.Text
                            Raise(popup.Label1, "OnClick", EventArgs.Empty)
                        End Sub
                    Raise(tile.lblPrincipleName, "OnMouseHover", EventArgs.Empty)
                End Using
                Assert.Equal("27 - " & Db.Value("SELECT PrincipleNameTech FROM Principles WHERE PrincipleID=27"), shownName)
                Assert.Equal(2, Main.Tab2.SelectedIndex)
                Assert.Equal("27", principleIDhelp)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheIdeaManagerKeepsIdeasWithTheirPictureAndParameters()
        ' An empty idea is refused with one message and nothing is added. The picture is then
        ' chosen through the file dialog, and the test waits until the picture box holds an image
        ' 40 pixels wide before adding an idea.
        OnUi(
            Sub()
                Page(0)
                Main.rdoTechnical.PerformClick()
                SelectItems(Main.lstImproving, "Speed")
                SelectItems(Main.lstStopping, "Force")
                Main.IdeaManagerToolStripMenuItem.PerformClick()
                Dim ideas As frmIdea = Matrix_V3.My.MyProject.Forms.frmIdea
                Dim picture As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
                Dim file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".dat")
                Using drawing As New Bitmap(40, 30)
                    drawing.Save(picture, Imaging.ImageFormat.Png)
                End Using
                Try
                    Using dialogs As New Dialogs
                        ideas.TextBox1.Text = ""
                        ideas.Button2.PerformClick()
                        Assert.Equal({"Your Idea text box is empty."}, dialogs.Messages)
                        Assert.Equal(0, ideas.ListBox1.Items.Count)

                        dialogs.FileName = picture
                        ideas.Button1.PerformClick()
                    End Using
                    WaitFor(Function() ideas.PictureBox1.Image IsNot Nothing AndAlso ideas.PictureBox1.Image.Width = 40)
                    ideas.TextBox1.Text = "Fold the frame"
                    ideas.Button2.PerformClick()
                    ' Each entry numbers the idea and lists the improving and worsening parameter
                    ' IDs on CRLF-separated lines: 9 for Speed and 10 for Force.
                    Dim entry As String = "Idea 1: Fold the frame" & Microsoft.VisualBasic.ControlChars.CrLf & "Improving Parameter: 9" & Microsoft.VisualBasic.ControlChars.CrLf & "Stopping Parameter: 10"
                    Assert.Equal({entry}, ideas.ListBox1.Items.Cast(Of String).ToArray())

                    ' Clicking a stored entry must put back both its text and its 40-pixel
                    ' picture, so the image is kept with the idea.
                    ideas.ListBox1.SelectedIndex = 0
                    Raise(ideas.ListBox1, "OnClick", EventArgs.Empty)
                    Assert.Equal("Fold the frame", ideas.TextBox1.Text)
                    Assert.Equal(40, ideas.PictureBox1.Image.Width)

                    ' Save, then New confirmed with Yes, then Load must round-trip the list
                    ' exactly, with no message on loading.
                    Using dialogs As New Dialogs
                        dialogs.FileName = file
                        ideas.SaveToolStripMenuItem.PerformClick()
                    End Using
                    Assert.True(IO.File.Exists(file))
                    Using dialogs As New Dialogs
                        dialogs.Reply = DialogResult.Yes
                        ideas.NewToolStripMenuItem.PerformClick()
                    End Using
                    Assert.Equal(0, ideas.ListBox1.Items.Count)
                    Using dialogs As New Dialogs
                        dialogs.FileName = file
                        ideas.LoadToolStripMenuItem.PerformClick()
                        Assert.Empty(dialogs.Messages)
                    End Using
                    Assert.Equal({entry}, ideas.ListBox1.Items.Cast(Of String).ToArray())
                Finally
                    ideas.Hide()
                    IO.File.Delete(picture)
                    IO.File.Delete(file)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndClosesWithOK()
        OnUi(
            Sub()
                ' The label text is captured inside the handler and asserted after the dialog
                ' closes. Activated is raised before OK is clicked.
                Dim version As String = Nothing
                Using dialogs As New Dialogs
                    dialogs.OnShown(GetType(FrmAbout)) =
                        Sub(f)
                            Dim about As FrmAbout = CType(f, FrmAbout)
                            version = about.Label1.Text
                            Activated(about)
                            about.btnOK.PerformClick()
                        End Sub
                    Main.MnuItemAbout.PerformClick()
                    Assert.Empty(dialogs.Messages)
                End Using
                Assert.Equal("V4.01.7", version)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLicenceLinkOpensTheLicenceWhichAcceptCloses()
        OnUi(
            Sub()
                Dim licence As String = Nothing
                ' The licence opens from the About window's second link. Inside the handler the
                ' text is read, Print is clicked, and Accept must close the dialog, which is
                ' checked afterwards on the default FrmEULA instance.
                Using about As New FrmAbout, dialogs As New Dialogs
                    about.Show()
                    dialogs.OnShown(GetType(FrmEULA)) =
                        Sub(f)
                            Dim eula As FrmEULA = CType(f, FrmEULA)
                            licence = eula.RichTextBox1.Text
                            eula.btnPrint.PerformClick()
                            Activated(eula)
                            eula.btnAccept.PerformClick()
                        End Sub
                    Raise(about.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.LinkLabel2.Links(0)))
                    Assert.Empty(dialogs.Messages)
                End Using
                Assert.StartsWith("END-USER LICENCE AGREEMENT", licence)
                Assert.False(Matrix_V3.My.MyProject.Forms.FrmEULA.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheScreenIsCapturedToTheClipboardAndToAFile()
        OnUi(
            Sub()
                Dim snapper As New ScreenSnaperWrapper
                ' Mono's X11 clipboard takes the image but hands no image back, so only the result is checked
                Assert.True(snapper.GetSnap(0, ScreenSnaperWrapper.eSnapMode.ToClipBoard))
                ' GetSnap must return True for clipboard mode and False for mode value 5.
                Assert.False(snapper.GetSnap(0, CType(5, ScreenSnaperWrapper.eSnapMode)))
                Dim file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
                Try
                    Using dialogs As New Dialogs
                        dialogs.FileName = file
                        ' frmCapture, shown modally, saves to the name the file dialog supplies,
                        ' and the saved PNG must load with a positive width.
                        Using capture As New frmCapture
                            capture.ShowDialog()
                        End Using
                    End Using
                    Using saved As Image = Image.FromFile(file)
                        Assert.True(saved.Width > 0)
                    End Using
                Finally
                    IO.File.Delete(file)
                End Try
            End Sub)
    End Sub

End Class
