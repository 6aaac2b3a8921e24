''' <summary>The windows come up laid out and labelled from their resources.</summary>
<Collection("Window thread")>
Public Class FormsTests

    ''' <summary>
    ''' Checks the File menu's item texts, the top-level menu and tab captions in their order, and
    ''' that the two parameter lists share one rectangle, so a layout change that moves or resizes
    ''' only one of them fails here.
    ''' </summary>
    <Fact>
    Public Sub TheMainWindowHasItsMenusAndPages()
        OnUi(
            Sub()
                Dim file As String() = Main.MnuItemFile.DropDownItems.OfType(Of ToolStripMenuItem).Select(Function(m) m.Text).ToArray()
                Assert.Equal({"&New", "&Open...", "&Save results...", "&Print...", "Print pre&view...", "Print &screen", "E&xit"}, file)
                Assert.Equal("Print &screen", Main.ToolStripMenuItem6.Text)
                Assert.Equal({"&File", "&View", "&Language", "&Tools", "&Help"}, Main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(m) m.Text).ToArray())
                Assert.Equal({"Matrix", "Wizard", "Information", "Settings", "Search", "Tutorial"}, Main.Tab2.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
                Assert.Equal(8, Main.MnuItemLanguage.DropDownItems.Count)
                Assert.True(Main.lstImproving.Width > 200 AndAlso Main.lstImproving.Height > 300)
                Assert.Equal(Main.lstImproving.Bounds, Main.lstStopping.Bounds)
            End Sub)
    End Sub

    <Fact>
    Public Sub ThePrintScreenWindowShowsTheCapturedScreen()
        OnUi(
            Sub()
                ' The shared oBackground bitmap is set before the window is created, so the test
                ' can check by reference that the picture box shows that same object. An empty
                ' Messages list means showing the window raised no dialog.
                oBackground = New Bitmap(320, 200)
                Using dialogs As New Dialogs, window As New frmPrintScreen
                    window.Show()
                    Assert.Same(oBackground, window.PictureBox1.Image)
                    Assert.Equal("File", window.FileToolStripMenuItem.Text)
                    Assert.Equal(5, window.ContextMenuStrip1.Items.Count)
                    Assert.Empty(dialogs.Messages)
                End Using
            End Sub)
    End Sub

End Class
