Option Explicit On
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Math
Imports Microsoft.Office.Interop
Imports ShockwaveFlashObjects
Imports System.Management
Imports System.ComponentModel.Design

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds a comma-separated list of the selected 1-based positions in lstImproving, each
    ''' followed by a comma; for example, selected indices 0 and 4 give "1,5,". With no selection it
    ''' returns an empty string.
    ''' </summary>
    Public Function getProvList() As String
        Dim athing As String = ""
        If lstImproving.SelectedItems.Count > 0 Then
            For Each selectedchange As Integer In lstImproving.SelectedIndices
                athing = athing & selectedchange + 1 & ","
            Next
        End If
        Return athing
    End Function

    ''' <summary>
    ''' Works like getProvList but reads lstStopping; for example, selected index 2 alone gives
    ''' "3,".
    ''' </summary>
    Public Function getStopList() As String
        Dim athing As String = ""
        If lstStopping.SelectedItems.Count > 0 Then
            For Each selectedstopchange As Integer In lstStopping.SelectedIndices
                athing = athing & selectedstopchange + 1 & ","
            Next
        End If
        Return athing
    End Function

    ''' <summary>
    ''' Confirms the Panel1 rename. The panel is hidden first, and the caption is copied only when
    ''' wizardTag matches one of the five cases.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel1.Visible = False
        Select Case wizardTag
            Case Is = "1"
                btnWizBig1.Text = TextBox4.Text
            Case Is = "2"
                btnWizBig2.Text = TextBox4.Text
            Case Is = "3"
                btnWizBig3.Text = TextBox4.Text
            Case Is = "4"
                btnWizBig4.Text = TextBox4.Text
            Case Is = "5"
                BtnWizBig5.Text = TextBox4.Text
        End Select

    End Sub

    ''' <summary>
    ''' Cancels the Panel1 rename by hiding the panel without changing any caption.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Resets popup 1: it drops the list selection and puts the button's current caption back into
    ''' the text box, which discards unsaved edits.
    ''' </summary>
    Private Sub btnWizClr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizClr1.Click
        lstWiz1.ClearSelected()
        txtBoxWiz1.Text = btnWizBig1.Text
    End Sub


    ''' <summary>
    ''' Every popup-opening handler calls this first, so opening one panel closes any other,
    ''' including Panel1.
    ''' </summary>
    Public Sub closeAllWizBox()
        pnlWiz4.Visible = False
        pnlwiz2.Visible = False
        pnlWiz3.Visible = False
        pnlWiz1.Visible = False
        PnlWiz5.Visible = False
        Panel1.Visible = False
    End Sub

    Private Sub btnWizClr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizClr2.Click
        lstwiz2.ClearSelected()
        txtBoxWiz2.Text = btnWizBig2.Text
    End Sub

    Private Sub btnWizClr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizClr3.Click
        lstWiz3.ClearSelected()
        txtBoxWiz3.Text = btnWizBig3.Text
    End Sub

    Private Sub btnWizClr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizClr4.Click
        lstWiz4.ClearSelected()
        txtBoxWiz4.Text = btnWizBig4.Text
    End Sub

    Private Sub Panel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseLeave

    End Sub

    ''' <summary>
    ''' Opens popup 5 when BtnWizBig5 is clicked. The panel takes lstImproving's width and that
    ''' height plus 60. It sits centred vertically on the cursor and is shifted left by a fifth of
    ''' its width. For example, a 200 by 300 panel with the cursor at (500, 400) lands at (460,
    ''' 250).
    ''' </summary>
    Private Sub MyXPButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWizBig5.Click
        closeAllWizBox()
        PnlWiz5.Size = New Point(lstImproving.Size.Width, lstImproving.Size.Height + 60)
        PnlWiz5.Visible = True

        PnlWiz5.Location = New Point(Control.MousePosition.X - PnlWiz5.Size.Width / 5, Control.MousePosition.Y - PnlWiz5.Size.Height / 2)
        PnlWiz5.BringToFront()

        ' Preloads the editor with the current caption, so OK without edits leaves the name
        ' unchanged.
        TxtBoxWiz5.Text = BtnWizBig5.Text
    End Sub

    ''' <summary>
    ''' Runs on a click of btnWizBig1, despite its name. The panel is shifted left by a third of its
    ''' width; the other popups use a half or a fifth.
    ''' </summary>
    Private Sub btnWizBig1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWizBig1.Click
        closeAllWizBox()
        pnlWiz1.Size = New Point(lstImproving.Size.Width, lstImproving.Size.Height + 60)
        pnlWiz1.Visible = True

        pnlWiz1.Location = New Point(Control.MousePosition.X - pnlWiz1.Size.Width / 3, Control.MousePosition.Y - pnlWiz1.Size.Height / 2)
        pnlWiz1.BringToFront()

        txtBoxWiz1.Text = btnWizBig1.Text

    End Sub

    ''' <summary>
    ''' Same steps as popup 1, but the panel is centred horizontally on the cursor.
    ''' </summary>
    Private Sub btnWizBig2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWizBig2.Click
        closeAllWizBox()
        pnlwiz2.Size = New Point(lstImproving.Size.Width, lstImproving.Size.Height + 60)
        pnlwiz2.Visible = True

        pnlwiz2.Location = New Point(Control.MousePosition.X - pnlwiz2.Size.Width / 2, Control.MousePosition.Y - pnlwiz2.Size.Height / 2)
        pnlwiz2.BringToFront()

        txtBoxWiz2.Text = btnWizBig2.Text
    End Sub

    Private Sub btnWizBig3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWizBig3.Click
        closeAllWizBox()
        pnlWiz3.Size = New Point(lstImproving.Size.Width, lstImproving.Size.Height + 60)
        pnlWiz3.Visible = True

        pnlWiz3.Location = New Point(Control.MousePosition.X - pnlWiz3.Size.Width / 3, Control.MousePosition.Y - pnlWiz3.Size.Height / 2)
        pnlWiz3.BringToFront()

        txtBoxWiz3.Text = btnWizBig3.Text
    End Sub

    Private Sub btnWizBig4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWizBig4.Click
        closeAllWizBox()
        pnlWiz4.Size = New Point(lstImproving.Size.Width, lstImproving.Size.Height + 60)
        pnlWiz4.Visible = True

        pnlWiz4.Location = New Point(Control.MousePosition.X - pnlWiz4.Size.Width / 2, Control.MousePosition.Y - pnlWiz4.Size.Height / 2)
        pnlWiz4.BringToFront()

        txtBoxWiz4.Text = btnWizBig4.Text
    End Sub

    ''' <summary>
    ''' Applies the edited name to the wizard button, then hides every popup.
    ''' </summary>
    Private Sub btnWizOK1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizOK1.Click
        btnWizBig1.Text = txtBoxWiz1.Text
        closeAllWizBox()
    End Sub

    Private Sub btnWizOK2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizOK2.Click
        btnWizBig2.Text = txtBoxWiz2.Text
        closeAllWizBox()
    End Sub

    Private Sub btnWizOK3_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizOK3.Click
        btnWizBig3.Text = txtBoxWiz3.Text
        closeAllWizBox()
    End Sub

    Private Sub btnWizOK41_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizOK4.Click
        btnWizBig4.Text = txtBoxWiz4.Text
        closeAllWizBox()
    End Sub

    Private Sub pnlWiz1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlWiz1.MouseWheel

    End Sub


#Region "GETTING PRINCIPLE from list of R,K T"
    ''' <summary>
    ''' Returns an ordered list of principles for two selections, xlist and ylist. Each call clears
    ''' the shared collections _contradiction, _principleArray, _scoreArray, _rankArray and
    ''' _weightArray before any helper runs, so results never carry over between calls.
    ''' </summary>
    Public Function getPrincipleList(ByVal xlist As ArrayList, ByVal ylist As ArrayList) As ArrayList
        Dim anappWeightP As New frmWeightParameterW
        Dim aList As New ArrayList
        _contradiction.Clear()
        _principleArray.Clear()
        _scoreArray.Clear()
        _rankArray.Clear()
        _weightArray.Clear()
        Dim rtem As String
        Dim ktem As String
        ' With nothing selected on either side, a fixed order of the forty principles is returned.
        ' The radio buttons pick the technical or business order, and any other state falls back
        ' to the third order.
        If xlist.Count = 0 And ylist.Count = 0 Then
            If rdoTechnical.Checked Then
                ' The integer literals are converted to strings when the array is built, so aList
                ' holds strings in this branch.
                Dim synPriList As String() = {35, 3, 13, 28, 2, 24, 1, 10, 17, 4, 19, 5, 25, 15, 14, 31, 7, 40, 12, 37, 32, 30, 26, 9, 18, 29, 6, 16, 39, 36, 34, 21, 23, 38, 27, 22, 8, 33, 11, 20}
                aList.AddRange(synPriList)
            ElseIf rdoBizMan.Checked Then
                Dim synPriList As String() = {35, 2, 25, 10, 13, 3, 1, 15, 5, 24, 6, 37, 28, 7, 29, 40, 19, 26, 17, 27, 4, 23, 11, 22, 30, 12, 32, 9, 31, 38, 16, 14, 39, 18, 20, 34, 33, 8, 21, 36}
                aList.AddRange(synPriList)
            Else
                Dim synPriList As String() = {10, 3, 24, 13, 2, 25, 35, 7, 1, 4, 37, 15, 28, 17, 19, 5, 32, 40, 6, 23, 26, 14, 9, 12, 34, 31, 11, 22, 29, 16, 39, 21, 27, 33, 20, 18, 30, 8, 36, 38}
                aList.AddRange(synPriList)
            End If

        ElseIf xlist.Count = 0 And ylist.Count > 0 Then
            aList = check_syntax2w(xlist, ylist)
        ElseIf xlist.Count > 0 And ylist.Count = 0 Then
            aList = check_syntax3w(xlist, ylist)
        ElseIf xlist.Count > 0 And ylist.Count > 0 Then
            ' VB's And does not short-circuit, but indexing element 0 is in range here because
            ' both counts are already above zero. This case is exactly one item on each side, and
            ' the two items are equal.
            If xlist(0) = ylist(0) And xlist.Count = 1 And ylist.Count = 1 Then
                _contradiction.Add(xlist(0))
                ' The weighting dialog is shown modally only in this single-pair case, so
                ' check_syntax4w runs after it closes.
                anappWeightP.ShowDialog()
                aList = check_syntax4w(xlist, ylist)
            Else
                ' Every pairing of xlist with ylist is compared, so a value found in both lists is
                ' recorded each time it matches. For example, xlist {3,5} and ylist {5,7} add "5"
                ' once.
                For Each rtem In xlist
                    For Each ktem In ylist
                        If rtem = ktem Then
                            _contradiction.Add(rtem)
                        End If
                    Next
                Next
                ' Any shared value sends the lists to check_syntax4w; otherwise Weight_Principlew
                ' ranks the disjoint lists.
                If _contradiction.Count > 0 Then
                    aList = check_syntax4w(xlist, ylist)
                Else
                    aList = Weight_Principlew(xlist, ylist)
                End If
            End If

        End If

        anappWeightP.Dispose()
        Return aList
    End Function
#End Region

End Class
