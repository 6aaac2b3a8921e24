Partial Public Class frm40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The six handlers differ only in the entry number, which names the page file and is passed as
    ''' the second argument.
    ''' </summary>
    Private Sub txtFB35_Click(sender As Object, e As EventArgs) Handles txtFB35.Click
        ' frmMain here is the default instance of the main form, so this acts on the single shared
        ' main window.
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' For entry 35 and language "en", the path becomes the application folder followed by
        ' \resource\html\en\35.htm.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\35.htm", "35")
    End Sub
    Private Sub txtFB36_Click(sender As Object, e As EventArgs) Handles txtFB36.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\36.htm", "36")
    End Sub
    ''' <summary>
    ''' Same steps as entry 35, using 37.
    ''' </summary>
    Private Sub txtFB37_Click(sender As Object, e As EventArgs) Handles txtFB37.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\37.htm", "37")
    End Sub
    Private Sub txtFB38_Click(sender As Object, e As EventArgs) Handles txtFB38.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\38.htm", "38")
    End Sub
    Private Sub txtFB39_Click(sender As Object, e As EventArgs) Handles txtFB39.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\39.htm", "39")
    End Sub
    Private Sub txtFB40_Click(sender As Object, e As EventArgs) Handles txtFB40.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Last entry: the number 40 must match in both the file name and the identifier argument.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\40.htm", "40")
    End Sub
End Class
