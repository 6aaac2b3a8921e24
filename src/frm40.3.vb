Partial Public Class frm40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the forty movie players and forty labels. It reads every principle name for the
    ''' current language in one query, assigns each player its numbered movie file, and then copies
    ''' the query rows into the labels by position. Any failure along the way ends in a single
    ''' message box rather than an unhandled exception.
    ''' </summary>
    Private Sub frm40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty language falls back to "en" in _language, the value the click handlers below
        ' use to build help page paths.
        If language = "" Then
            _language = "en"
        End If


        Dim oledbCmdTmp As New OleDb.OleDbCommand
        Dim dataAdapter As New OleDb.OleDbDataAdapter()
        Dim oledbCmdDataSet As New DataSet
        Try
            ' Creating the command from oledbConn ties the query to that shared connection, which
            ' this method opens and closes itself.
            oledbCmdTmp = oledbConn.CreateCommand
            ' The connection is opened before Fill, and an adapter leaves an already open
            ' connection open. This is why both the Catch block and the end of the method close it
            ' explicitly.
            oledbConn.Open()
            ' The language becomes part of a column name, which cannot be passed as a parameter.
            ' Only letters, digits and underscores may pass. The `& ""` turns Nothing into an
            ' empty string so the match gets a real string, and the pattern's `*` lets an empty
            ' value through. Anything else, such as "en-US" or a value with a space, throws here
            ' and ends up in the message box below.
            If Not System.Text.RegularExpressions.Regex.IsMatch(language & "", "^[A-Za-z0-9_]*$") Then
                Throw New ArgumentException("Invalid language code.")
            End If
            ' For language "de" the query is "SELECT PrincipleNameTechde FROM Principles". There
            ' is no ORDER BY, so label order follows whatever order the rows come back in.
            oledbstr = "SELECT PrincipleNameTech" & language & " FROM Principles"
            oledbCmdTmp.CommandText = oledbstr
            dataAdapter.SelectCommand = oledbCmdTmp
            oledbCmdDataSet.Clear()
            ' Fill puts the result in Tables(0), with one column named exactly as in the query.
            ' The Item lookups below rebuild the same name from language.
            dataAdapter.Fill(oledbCmdDataSet)

            ' Movie N is loaded from resource\swf\N.swf under the application folder, so player
            ' numbers and file numbers must stay in step. The movies are set before any row is
            ' read, so they still load when the table turns out to be short.
            MyFB1.Movie = My.Application.Info.DirectoryPath & "\resource\swf\1.swf"
            MyFB2.Movie = My.Application.Info.DirectoryPath & "\resource\swf\2.swf"
            MyFB3.Movie = My.Application.Info.DirectoryPath & "\resource\swf\3.swf"
            MyFB4.Movie = My.Application.Info.DirectoryPath & "\resource\swf\4.swf"
            MyFB5.Movie = My.Application.Info.DirectoryPath & "\resource\swf\5.swf"
            MyFB6.Movie = My.Application.Info.DirectoryPath & "\resource\swf\6.swf"
            MyFB7.Movie = My.Application.Info.DirectoryPath & "\resource\swf\7.swf"
            MyFB8.Movie = My.Application.Info.DirectoryPath & "\resource\swf\8.swf"
            MyFB9.Movie = My.Application.Info.DirectoryPath & "\resource\swf\9.swf"
            MyFB10.Movie = My.Application.Info.DirectoryPath & "\resource\swf\10.swf"
            MyFB11.Movie = My.Application.Info.DirectoryPath & "\resource\swf\11.swf"
            MyFB12.Movie = My.Application.Info.DirectoryPath & "\resource\swf\12.swf"
            MyFB13.Movie = My.Application.Info.DirectoryPath & "\resource\swf\13.swf"
            MyFB14.Movie = My.Application.Info.DirectoryPath & "\resource\swf\14.swf"
            MyFB15.Movie = My.Application.Info.DirectoryPath & "\resource\swf\15.swf"
            MyFB16.Movie = My.Application.Info.DirectoryPath & "\resource\swf\16.swf"
            MyFB17.Movie = My.Application.Info.DirectoryPath & "\resource\swf\17.swf"
            MyFB18.Movie = My.Application.Info.DirectoryPath & "\resource\swf\18.swf"
            MyFB19.Movie = My.Application.Info.DirectoryPath & "\resource\swf\19.swf"
            MyFB20.Movie = My.Application.Info.DirectoryPath & "\resource\swf\20.swf"
            MyFB21.Movie = My.Application.Info.DirectoryPath & "\resource\swf\21.swf"
            MyFB22.Movie = My.Application.Info.DirectoryPath & "\resource\swf\22.swf"
            MyFB23.Movie = My.Application.Info.DirectoryPath & "\resource\swf\23.swf"
            MyFB24.Movie = My.Application.Info.DirectoryPath & "\resource\swf\24.swf"
            MyFB25.Movie = My.Application.Info.DirectoryPath & "\resource\swf\25.swf"
            MyFB26.Movie = My.Application.Info.DirectoryPath & "\resource\swf\26.swf"
            MyFB27.Movie = My.Application.Info.DirectoryPath & "\resource\swf\27.swf"
            MyFB28.Movie = My.Application.Info.DirectoryPath & "\resource\swf\28.swf"
            MyFB29.Movie = My.Application.Info.DirectoryPath & "\resource\swf\29.swf"
            MyFB30.Movie = My.Application.Info.DirectoryPath & "\resource\swf\30.swf"
            MyFB31.Movie = My.Application.Info.DirectoryPath & "\resource\swf\31.swf"
            MyFB32.Movie = My.Application.Info.DirectoryPath & "\resource\swf\32.swf"
            MyFB33.Movie = My.Application.Info.DirectoryPath & "\resource\swf\33.swf"
            MyFB34.Movie = My.Application.Info.DirectoryPath & "\resource\swf\34.swf"
            MyFB35.Movie = My.Application.Info.DirectoryPath & "\resource\swf\35.swf"
            MyFB36.Movie = My.Application.Info.DirectoryPath & "\resource\swf\36.swf"
            MyFB37.Movie = My.Application.Info.DirectoryPath & "\resource\swf\37.swf"
            MyFB38.Movie = My.Application.Info.DirectoryPath & "\resource\swf\38.swf"
            MyFB39.Movie = My.Application.Info.DirectoryPath & "\resource\swf\39.swf"
            ' This is the last player, so forty movie files, 1.swf to 40.swf, are expected in the
            ' folder.
            MyFB40.Movie = My.Application.Info.DirectoryPath & "\resource\swf\40.swf"
            ' Row index is label number minus one: row 0 feeds txtFB1 and row 39 feeds txtFB40.
            ' ToString turns a DBNull cell into an empty label instead of failing.
            txtFB1.Text = oledbCmdDataSet.Tables(0).Rows(0).Item("PrincipleNameTech" & language).ToString
            txtFB2.Text = oledbCmdDataSet.Tables(0).Rows(1).Item("PrincipleNameTech" & language).ToString
            txtFB3.Text = oledbCmdDataSet.Tables(0).Rows(2).Item("PrincipleNameTech" & language).ToString
            txtFB4.Text = oledbCmdDataSet.Tables(0).Rows(3).Item("PrincipleNameTech" & language).ToString
            txtFB5.Text = oledbCmdDataSet.Tables(0).Rows(4).Item("PrincipleNameTech" & language).ToString
            txtFB6.Text = oledbCmdDataSet.Tables(0).Rows(5).Item("PrincipleNameTech" & language).ToString
            txtFB7.Text = oledbCmdDataSet.Tables(0).Rows(6).Item("PrincipleNameTech" & language).ToString
            txtFB8.Text = oledbCmdDataSet.Tables(0).Rows(7).Item("PrincipleNameTech" & language).ToString
            txtFB9.Text = oledbCmdDataSet.Tables(0).Rows(8).Item("PrincipleNameTech" & language).ToString
            txtFB10.Text = oledbCmdDataSet.Tables(0).Rows(9).Item("PrincipleNameTech" & language).ToString
            txtFB11.Text = oledbCmdDataSet.Tables(0).Rows(10).Item("PrincipleNameTech" & language).ToString
            txtFB12.Text = oledbCmdDataSet.Tables(0).Rows(11).Item("PrincipleNameTech" & language).ToString
            txtFB13.Text = oledbCmdDataSet.Tables(0).Rows(12).Item("PrincipleNameTech" & language).ToString
            txtFB14.Text = oledbCmdDataSet.Tables(0).Rows(13).Item("PrincipleNameTech" & language).ToString
            txtFB15.Text = oledbCmdDataSet.Tables(0).Rows(14).Item("PrincipleNameTech" & language).ToString
            txtFB16.Text = oledbCmdDataSet.Tables(0).Rows(15).Item("PrincipleNameTech" & language).ToString
            txtFB17.Text = oledbCmdDataSet.Tables(0).Rows(16).Item("PrincipleNameTech" & language).ToString
            txtFB18.Text = oledbCmdDataSet.Tables(0).Rows(17).Item("PrincipleNameTech" & language).ToString
            txtFB19.Text = oledbCmdDataSet.Tables(0).Rows(18).Item("PrincipleNameTech" & language).ToString
            ' With fewer than twenty rows in the table, this index throws. Labels before it keep
            ' their names, later ones keep their designer text, and the Catch reports the error.
            txtFB20.Text = oledbCmdDataSet.Tables(0).Rows(19).Item("PrincipleNameTech" & language).ToString
            txtFB21.Text = oledbCmdDataSet.Tables(0).Rows(20).Item("PrincipleNameTech" & language).ToString
            txtFB22.Text = oledbCmdDataSet.Tables(0).Rows(21).Item("PrincipleNameTech" & language).ToString
            txtFB23.Text = oledbCmdDataSet.Tables(0).Rows(22).Item("PrincipleNameTech" & language).ToString
            txtFB24.Text = oledbCmdDataSet.Tables(0).Rows(23).Item("PrincipleNameTech" & language).ToString
            txtFB25.Text = oledbCmdDataSet.Tables(0).Rows(24).Item("PrincipleNameTech" & language).ToString
            txtFB26.Text = oledbCmdDataSet.Tables(0).Rows(25).Item("PrincipleNameTech" & language).ToString
            txtFB27.Text = oledbCmdDataSet.Tables(0).Rows(26).Item("PrincipleNameTech" & language).ToString
            txtFB28.Text = oledbCmdDataSet.Tables(0).Rows(27).Item("PrincipleNameTech" & language).ToString
            txtFB29.Text = oledbCmdDataSet.Tables(0).Rows(28).Item("PrincipleNameTech" & language).ToString
            txtFB30.Text = oledbCmdDataSet.Tables(0).Rows(29).Item("PrincipleNameTech" & language).ToString
            txtFB31.Text = oledbCmdDataSet.Tables(0).Rows(30).Item("PrincipleNameTech" & language).ToString
            txtFB32.Text = oledbCmdDataSet.Tables(0).Rows(31).Item("PrincipleNameTech" & language).ToString
            txtFB33.Text = oledbCmdDataSet.Tables(0).Rows(32).Item("PrincipleNameTech" & language).ToString
            txtFB34.Text = oledbCmdDataSet.Tables(0).Rows(33).Item("PrincipleNameTech" & language).ToString
            txtFB35.Text = oledbCmdDataSet.Tables(0).Rows(34).Item("PrincipleNameTech" & language).ToString
            txtFB36.Text = oledbCmdDataSet.Tables(0).Rows(35).Item("PrincipleNameTech" & language).ToString
            txtFB37.Text = oledbCmdDataSet.Tables(0).Rows(36).Item("PrincipleNameTech" & language).ToString
            txtFB38.Text = oledbCmdDataSet.Tables(0).Rows(37).Item("PrincipleNameTech" & language).ToString
            txtFB39.Text = oledbCmdDataSet.Tables(0).Rows(38).Item("PrincipleNameTech" & language).ToString
            ' At least forty rows are needed to fill every label. Rows after the fortieth are
            ' never read.
            txtFB40.Text = oledbCmdDataSet.Tables(0).Rows(39).Item("PrincipleNameTech" & language).ToString

        Catch ex As Exception
            oledbConn.Close()
            ' The exception text is shown with the title "Matrix+", and the form still opens with
            ' whatever was filled before the failure.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
        ' This is reached on both the success and the failure path, so the connection never stays
        ' open after loading.
        oledbConn.Close()

    End Sub

    ''' <summary>
    ''' Each label click follows the same three steps: bring the main window up maximised, minimise
    ''' this form so it gets out of the way, then pass a help page path and its principle number to
    ''' openDetail.
    ''' </summary>
    Private Sub txtFB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB1.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' With _language "en" the path is "<application folder>\resource\html\en\1.htm" and the
        ' number passed is 1. The file number and the number argument always match the label
        ' number.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\1.htm", 1)

    End Sub

    ''' <summary>
    ''' Same steps as txtFB1, for page 2.htm and number 2.
    ''' </summary>
    Private Sub txtFB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB2.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\2.htm", 2)

    End Sub

    ''' <summary>
    ''' Opens principle 3. Label text comes from row 2, following the row-minus-one mapping.
    ''' </summary>
    Private Sub txtFB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB3.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\3.htm", 3)

    End Sub

    Private Sub txtFB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB4.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' The number 4 passed here matches both the file name and label txtFB4.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\4.htm", 4)

    End Sub

    ''' <summary>
    ''' The same maximise, minimise and openDetail order applies for principle 5.
    ''' </summary>
    Private Sub txtFB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB5.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\5.htm", 5)

    End Sub

    Private Sub txtFB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB6.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' The page for principle 6 is read from the language folder, for example
        ' resource\html\en\6.htm.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\6.htm", 6)
    End Sub

    ''' <summary>
    ''' Principle 7 has the same steps. Only the number in the path and the argument differ.
    ''' </summary>
    Private Sub txtFB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB7.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\7.htm", 7)

    End Sub

    Private Sub txtFB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB8.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 8.htm is passed together with number 8.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\8.htm", 8)
    End Sub

    Private Sub txtFB9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB9.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 9.htm is passed together with number 9.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\9.htm", 9)
    End Sub

    ''' <summary>
    ''' From here on the numbers have two digits. The file is named 10.htm with no padding, matching
    ''' the movie file 10.swf.
    ''' </summary>
    Private Sub txtFB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB10.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\10.htm", 10)

    End Sub

    Private Sub txtFB11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB11.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 11.htm is passed together with number 11.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\11.htm", 11)

    End Sub

    ''' <summary>
    ''' Principle 12: the main window is maximised first so the detail page opens in a full-size
    ''' window.
    ''' </summary>
    Private Sub txtFB12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB12.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\12.htm", 12)

    End Sub

    Private Sub txtFB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB13.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 13.htm is passed together with number 13.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\13.htm", 13)

    End Sub

    Private Sub txtFB14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB14.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 14.htm is passed together with number 14.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\14.htm", 14)

    End Sub

    ''' <summary>
    ''' Principle 15 follows the same pattern. Its label text came from row 14.
    ''' </summary>
    Private Sub txtFB15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB15.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\15.htm", 15)

    End Sub

    Private Sub txtFB16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB16.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 16.htm is passed together with number 16.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\16.htm", 16)

    End Sub

    Private Sub txtFB17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB17.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 17.htm is passed together with number 17.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\17.htm", 17)

    End Sub

    Private Sub txtFB18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB18.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 18.htm is passed together with number 18.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\18.htm", 18)

    End Sub

    Private Sub txtFB19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB19.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 19.htm is passed together with number 19.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\19.htm", 19)

    End Sub

    ''' <summary>
    ''' Principle 20: its label was filled from row 19 during load.
    ''' </summary>
    Private Sub txtFB20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB20.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\20.htm", 20)

    End Sub

    Private Sub txtFB21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB21.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 21.htm is passed together with number 21.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\21.htm", 21)

    End Sub

    Private Sub txtFB22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB22.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 22.htm is passed together with number 22.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\22.htm", 22)

    End Sub

    Private Sub txtFB23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB23.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 23.htm is passed together with number 23.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\23.htm", 23)

    End Sub

    Private Sub txtFB24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB24.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 24.htm is passed together with number 24.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\24.htm", 24)

    End Sub

    ''' <summary>
    ''' Principle 25 has the same steps. This form is minimised, not closed, so its labels and
    ''' movies stay loaded.
    ''' </summary>
    Private Sub txtFB25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB25.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\25.htm", 25)

    End Sub

    Private Sub txtFB26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB26.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 26.htm is passed together with number 26.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\26.htm", 26)

    End Sub

    Private Sub txtFB27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB27.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 27.htm is passed together with number 27.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\27.htm", 27)

    End Sub

    Private Sub txtFB28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB28.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 28.htm is passed together with number 28.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\28.htm", 28)

    End Sub

    Private Sub txtFB29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB29.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 29.htm is passed together with number 29.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\29.htm", 29)

    End Sub

    ''' <summary>
    ''' Principle 30: its label was filled from row 29 during load.
    ''' </summary>
    Private Sub txtFB30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB30.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\30.htm", 30)

    End Sub

    Private Sub txtFB31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB31.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 31.htm is passed together with number 31.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\31.htm", 31)

    End Sub

    Private Sub txtFB32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB32.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 32.htm is passed together with number 32.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\32.htm", 32)

    End Sub

    Private Sub txtFB33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB33.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 33.htm is passed together with number 33.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\33.htm", 33)

    End Sub

    ''' <summary>
    ''' Principle 34 follows the same order as the handlers above it.
    ''' </summary>
    Private Sub txtFB34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB34.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' With _language "en" this gives "<application folder>\resource\html\en\34.htm" and number
        ' 34.
        frmMain.openDetail(My.Application.Info.DirectoryPath & "\resource\html\" & _language & "\34.htm", 34)

    End Sub

End Class
