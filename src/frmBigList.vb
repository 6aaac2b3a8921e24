''' <summary>
''' Fills a multi-column list with the strings in templist under the heading listTitle and
''' pre-selects those already held in selectedtempList. The OK button replaces the contents of
''' selectedtempList with the items now selected. The X button closes the form and leaves
''' selectedtempList unchanged. Size and position come from frmMain, so frmMain must already be
''' sized when this form loads.
''' </summary>
Public Class frmBigList

    Private Sub frmBigList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        Me.Label1.Text = listTitle
        Me.Size = New System.Drawing.Size(frmMain.Size.Width - 100, frmMain.Size.Height - 100)
        ListBox1.ClearSelected()

        If ListBox1.Items.Count = 0 Then
            For Each str As String In templist
                ListBox1.Items.Add(str)
            Next
        End If

        If Not selectedtempList.Count = 0 Then
            For Each SelString As String In selectedtempList

                Dim Index As Integer = 0
                For Each str As String In ListBox1.Items
                    If SelString = str Then
                        ' Exit For means each stored string selects only its first matching item.
                        ' In a multi-select list, setting SelectedIndex adds that item to the
                        ' selection, so every stored entry stays highlighted.
                        ListBox1.SelectedIndex = Index
                        Exit For
                    End If
                    Index = Index + 1
                Next
            Next
        End If

        ListBox1.Font = New Font("Verdana", 12)
        ' Half the list width, less 5, fits two columns side by side: for example, a 768-pixel
        ' list gives 384 - 5 = 379-pixel columns.
        ListBox1.ColumnWidth = (ListBox1.Size.Width / 2) - 5
        ' Centres the form within a rectangle of frmMain's size measured from the screen origin:
        ' for example, a 1000x800 main form and a 900x700 pop-up give (50, 50).
        Me.Location = New System.Drawing.Point((frmMain.Size.Width / 2) - (Me.Size.Width / 2), (frmMain.Size.Height / 2) - (Me.Size.Height / 2))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        selectedtempList.Clear()
        For Each str As String In Me.ListBox1.SelectedItems
            selectedtempList.Add(str)
        Next

    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Me.Close()
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Me.Close()
        selectedtempList.Clear()
        For Each str As String In Me.ListBox1.SelectedItems
            selectedtempList.Add(str)
        Next
    End Sub
End Class
