Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Media
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Enum eSnapMode
        ToClipBoard
        ToImage
        ToApplication
    End Enum
#Region "Wizard Mode..."
    ''' <summary>
    ''' Hovering cell s2c1 describes it with the selections of LstWiz5 and lstWiz1. Label8 lists the
    ''' LstWiz5 items, or Label9 shows instead when there are none; Label14 and Label11 work the
    ''' same way for lstWiz1.
    ''' </summary>
    Private Sub Wizs2c1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wizs2c1.MouseEnter
        Label17.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label14.Visible = True
        Label11.Visible = True

        ' The count check guarantees at least one " and " was appended, so removing the last five
        ' characters is always in range. Example: items Weight and Speed build "Weight and Speed
        ' and ", which trims to "Weight and Speed".
        If LstWiz5.SelectedIndices.Count > 0 Then
            Label8.Visible = True
            Label9.Visible = False
            Dim sb As New System.Text.StringBuilder()
            For Each item As String In LstWiz5.SelectedItems
                sb.Append(item)
                sb.Append(" and ")
            Next
            sb.Remove(sb.Length - 5, 5)
            Label8.Text = sb.ToString
        Else
            Label9.Visible = True
            Label8.Text = ""
            Label8.Visible = False
        End If

        If lstWiz1.SelectedIndices.Count > 0 Then
            Label14.Visible = True
            Label11.Visible = False
            Dim sb2 As New System.Text.StringBuilder()
            For Each item2 As String In lstWiz1.SelectedItems
                sb2.Append(item2)
                sb2.Append(" and ")
            Next
            sb2.Remove(sb2.Length - 5, 5)
            Label14.Text = sb2.ToString
        Else
            Label11.Visible = True
            Label14.Text = ""
            Label14.Visible = False
        End If
        LblWizStatus.Text = WizIPs2c1
    End Sub
    ''' <summary>
    ''' Same as the s2c1 handler, except the second list is lstWiz3 and the status text is
    ''' WizIPs2c2.
    ''' </summary>
    Private Sub Wizs2c2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wizs2c2.MouseEnter
        Label17.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label14.Visible = True
        Label11.Visible = True

        If LstWiz5.SelectedIndices.Count > 0 Then
            Label8.Visible = True
            Label9.Visible = False
            Dim sb As New System.Text.StringBuilder()
            For Each item As String In LstWiz5.SelectedItems
                sb.Append(item)
                sb.Append(" and ")
            Next
            sb.Remove(sb.Length - 5, 5)
            Label8.Text = sb.ToString
        Else
            Label9.Visible = True
            Label8.Text = ""
            Label8.Visible = False
        End If

        If lstWiz3.SelectedIndices.Count > 0 Then
            Label14.Visible = True
            Label11.Visible = False
            Dim sb2 As New System.Text.StringBuilder()
            For Each item2 As String In lstWiz3.SelectedItems
                sb2.Append(item2)
                sb2.Append(" and ")
            Next
            sb2.Remove(sb2.Length - 5, 5)
            Label14.Text = sb2.ToString
        Else
            Label11.Visible = True
            Label14.Text = ""
            Label14.Visible = False
        End If
        LblWizStatus.Text = WizIPs2c2
    End Sub

    ''' <summary>
    ''' One handler for leaving any of the six cells: it restores the overall status text and hides
    ''' the detail labels the hover handlers showed. Label17 stays visible.
    ''' </summary>
    Private Sub Wiza2a_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Wiza2a.MouseLeave, Wizs2c1.MouseLeave, Wizc12c2.MouseLeave, Wizc12a.MouseLeave, Wizc22a.MouseLeave, Wizs2c2.MouseLeave
        LblWizStatus.Text = WizOverallIP
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub lblSelectedImproving_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectedImproving.AutoSizeChanged

    End Sub

    ''' <summary>
    ''' Resets the wizard: clears _contradiction and the animations, hides the detail and status
    ''' labels, deselects all five lists and restores the default button captions.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        _contradiction.Clear()
        ClearShockwavesW()
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label14.Visible = False
        LblWizStatus.Visible = False

        lstWiz1.ClearSelected()
        lstwiz2.ClearSelected()
        lstWiz3.ClearSelected()
        lstWiz4.ClearSelected()
        LstWiz5.ClearSelected()

        btnWizBig1.Text = "Conflict parameter 1"
        btnWizBig3.Text = "Conflict parameter 2"
        btnWizBig2.Text = "Parameter A"
        btnWizBig4.Text = "Parameter -A"
        BtnWizBig5.Text = "Successful Outcome"

        ' Copies the just-restored captions so each text box starts from its button's default
        ' text.
        txtBoxWiz1.Text = btnWizBig1.Text
        txtBoxWiz2.Text = btnWizBig2.Text
        txtBoxWiz3.Text = btnWizBig3.Text
        txtBoxWiz4.Text = btnWizBig4.Text
        TxtBoxWiz5.Text = BtnWizBig5.Text

        ' Emptied so later hovers and leaves show blank status text until the strings are filled
        ' again.
        WizIPc12a = ""
        WizIPc22a = ""
        WizIPc12c2 = ""
        WizIPs2c1 = ""
        WizIPs2c2 = ""
        WizOverallIP = ""
    End Sub

    Private Sub GlassButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton9.Click
        ' Raises the browser above its siblings in z-order so it is drawn on top.
        webBrowserInformation.BringToFront()
    End Sub

    Private Sub GlassButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton8.Click
        ' Raises the note box above its siblings in z-order, the counterpart of GlassButton9.
        txtUserNote.BringToFront()
    End Sub

#End Region

#Region "Field Note..."


    ''' <summary>
    ''' Saves the edited note of the current principle, then refreshes the cached note table and
    ''' writes it to userdata.usn next to the executable. Nothing happens unless the text box was
    ''' edited and the user answers Yes.
    ''' </summary>
    Private Sub GlassButton6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        Dim da As OleDbDataAdapter = New OleDbDataAdapter
        Dim ds As DataSet = New DataSet

        ' The principle whose note is shown comes from the shared module value, not from this
        ' form.
        Dim principleIDhelp As String = MatrixModule1.principleIDhelp

        If txtUserNote.Modified Then
            If vbYes = MsgBox("Do you want to save this data?", MsgBoxStyle.YesNo) Then
                oledbConn.Open()
                Dim sql As String = "UPDATE principles SET usernote = ? WHERE principleID = ?"
                ' OLE DB binds ? placeholders by position, not by name, so the note must be added
                ' before the ID to match the order in the SQL.
                da.UpdateCommand = New OleDbCommand(sql, oledbConn)
                da.UpdateCommand.Parameters.AddWithValue("@usernote", txtUserNote.Text)
                da.UpdateCommand.Parameters.AddWithValue("@principleID", principleIDhelp)
                da.UpdateCommand.ExecuteNonQuery()
                oledbConn.Close()

                '---------------------------------------------------------------reload notetable

                oledbConn.Open()
                ' Reloads every principle, not just the edited one, so dt mirrors the whole table.
                sql = "SELECT * FROM principles"
                da.SelectCommand = New OleDbCommand(sql, oledbConn) : ds.Clear() : da.Fill(ds)
                oledbConn.Close()
                Dim row As DataRow
                ' dt keeps its columns but loses its rows; each database row is then copied with
                ' principleid mapped to id.
                dt.Clear()
                For Each row In ds.Tables(0).Rows
                    Dim newrow = dt.NewRow
                    newrow.Item("id") = row("principleid")
                    newrow.Item("usernote") = row("usernote")
                    dt.Rows.Add(newrow)
                Next row
                FileName = My.Application.Info.DirectoryPath & "\userdata.usn"

                Dim testds As FileStream
                ' Runs only after dt is fully rebuilt, so the file holds the same notes as the
                ' database.
                testds = Serialize(dt, FileName)

                MsgBox("Data Saved.", MsgBoxStyle.OkOnly)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Discards unsaved edits by reading the stored note of the current principle back from the
    ''' database. A No answer leaves the text untouched.
    ''' </summary>
    Private Sub GlassButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton10.Click

        Dim da As OleDbDataAdapter = New OleDbDataAdapter
        Dim ds As DataSet = New DataSet

        If vbNo = MsgBox("Do you want to undo the change?", MsgBoxStyle.YesNo) Then Exit Sub
        txtUserNote.Text = ""

        Dim principleIDhelp As String = MatrixModule1.principleIDhelp

        oledbConn.Open()
        Dim sql As String = "SELECT usernote FROM principles WHERE principleID = ?"
        da.SelectCommand = New OleDbCommand(sql, oledbConn)
        ' Positional binding again: the single ? takes principleIDhelp.
        da.SelectCommand.Parameters.AddWithValue("@principleID", principleIDhelp)
        ds.Clear() : da.Fill(ds) : oledbConn.Close()

        ' Takes the first matching row, so a row for the principle must exist. A null note
        ' converts to an empty string and, like an empty note, is replaced by the placeholder
        ' prompt.
        txtUserNote.Text = ds.Tables(0).Rows(0)("usernote").ToString
        If txtUserNote.Text = "" Then txtUserNote.Text = "<Add your note here>"
    End Sub
#End Region


End Class
