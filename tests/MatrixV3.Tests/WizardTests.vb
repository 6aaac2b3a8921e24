''' <summary>The Wizard page: five lists, their pairings and the principles ranked for each.</summary>
<Collection("Window thread")>
Public Class WizardTests

    ''' <summary>
    ''' The five Wizard lists in screen order, with names spelled exactly as the form declares them.
    ''' </summary>
    Private Shared Function Lists() As ListBox()
        Return {Main.lstWiz1, Main.lstwiz2, Main.lstWiz3, Main.lstWiz4, Main.LstWiz5}
    End Function

    ''' <summary>
    ''' The main window is shared by all tests, so this opens the Wizard tab (index 1), pumps
    ''' messages, picks the business domain and clears any selections an earlier test left behind.
    ''' </summary>
    Private Shared Sub Business()
        Main.Tab2.SelectedIndex = 1
        Application.DoEvents()
        Main.rdoWizBiz.PerformClick()
        For Each list As ListBox In Lists()
            list.ClearSelected()
        Next
    End Sub

    <Fact>
    Public Sub TheDomainFillsTheListsAndProcessRanksEachPairing()
        OnUi(
            Sub()
                Business()
                For Each list As ListBox In Lists()
                    ' Db.Value returns text, so the row count of BizManParameter is compared with
                    ' the item count as a string.
                    Assert.Equal(Db.Value("SELECT count(*) FROM BizManParameter"), list.Items.Count.ToString())
                    Assert.Equal("Cost", Texts(list)(0))
                Next
                SelectItems(Main.lstWiz1, "Cost")
                SelectItems(Main.lstwiz2, "Revenue")
                Using dialogs As New Dialogs
                    ' Button3 runs Process; a valid pairing of two different parameters must open
                    ' no message box.
                    Main.Button3.PerformClick()
                    Assert.Empty(dialogs.Messages)
                End Using
                Assert.True(Main.LblWizStatus.Visible)
                Dim overall As String = Main.LblWizStatus.Text
                Assert.NotEqual("", overall)
                Assert.True(Main.flpShock3.Controls.Count > 0)

                ' Raise calls the protected OnMouseEnter through reflection, as the mouse would;
                ' hovering Wizc12a shows the principles of cell 1,2 from the PrincipleBM column,
                ' with the pair's names in Label8 and Label14.
                Raise(Main.Wizc12a, "OnMouseEnter", EventArgs.Empty)
                Assert.Equal(Db.Cell("1,2", "PrincipleBM"), Main.LblWizStatus.Text)
                Assert.Equal("Cost", Main.Label8.Text)
                Assert.Equal("Revenue", Main.Label14.Text)
                Raise(Main.Wizc22a, "OnMouseEnter", EventArgs.Empty)
                Assert.True(Main.Label9.Visible)
                Assert.True(Main.Label11.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ListsThatShareNoParameterAddTheirCellsUp()
        OnUi(
            Sub()
                Business()
                ' cells 1,2 = 20, 9, 1 and 6,2 = 19, 8, 33: equal scores keep the order they came in
                Dim ranked As ArrayList = Main.getPrincipleList(New ArrayList({"Cost", "Risk"}), New ArrayList({"Revenue"}))
                ' Cells 1,2 and 6,2 are merged position by position, 20 and 19, then 9 and 8, then
                ' 1 and 33, so each tie between the two cells is settled by the order in which the
                ' cells came.
                Assert.Equal({"20", "19", "9", "8", "1", "33"}, ranked.Cast(Of String).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSameParameterInTwoListsIsWeighedAndItsOtherPairsAdded()
        OnUi(
            Sub()
                Business()
                Using dialogs As New Dialogs
                    ' The same parameter in both lists makes getPrincipleList open
                    ' frmWeightParameterW; the Dialogs timer runs this handler inside that
                    ' dialog's loop, where it marks Cost "Yes" in the second column and presses
                    ' OK.
                    dialogs.OnShown(GetType(frmWeightParameterW)) =
                        Sub(f)
                            Dim grid As DataGridView = CType(f, frmWeightParameterW).DataGridView2
                            Assert.Equal("Cost", grid.Rows(0).Cells(0).Value)
                            grid.Rows(0).Cells(1).Value = "Yes"
                            CType(f, frmWeightParameterW).btnOK.PerformClick()
                        End Sub
                    Dim ranked As ArrayList = Main.getPrincipleList(New ArrayList({"Cost"}), New ArrayList({"Cost"}))
                    Assert.Equal({"1", "2", "3", "17", "13", "14", "7", "30", "4", "24", "26"}, ranked.Cast(Of String).ToArray())
                End Using
                ' with more than one parameter no dialog opens: the pair that differs, Risk against
                ' Cost, is ranked from cell 6,1
                Dim more As ArrayList = Main.getPrincipleList(New ArrayList({"Cost", "Risk"}), New ArrayList({"Cost"}))
                Assert.Equal({"35", "8"}, more.Cast(Of String).ToArray())

                ' the dialog closed without OK leaves that pairing empty, and Process ranks the rest
                SelectItems(Main.lstWiz1, "Cost")
                SelectItems(Main.lstwiz2, "Cost")
                Using dialogs As New Dialogs
                    ' Closing the weighting dialog without OK must not stop Process, and no
                    ' message box may appear.
                    dialogs.OnShown(GetType(frmWeightParameterW)) = Sub(f) f.Close()
                    Main.Button3.PerformClick()
                    Assert.Empty(dialogs.Messages)
                End Using
                Assert.True(Main.LblWizStatus.Visible)
                Raise(Main.Wizc12a, "OnMouseEnter", EventArgs.Empty)
                ' Hovering cell 1,2 now gives an empty status, because that pairing got no
                ' principles.
                Assert.Equal("", Main.LblWizStatus.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnElementIsRenamedAndClearedInItsPanel()
        OnUi(
            Sub()
                Business()
                ' The big button opens pnlWiz1 with its caption in txtBoxWiz1; OK writes the
                ' edited text back as the caption and hides the panel.
                Main.btnWizBig1.PerformClick()
                Assert.True(Main.pnlWiz1.Visible)
                Assert.Equal(Main.btnWizBig1.Text, Main.txtBoxWiz1.Text)
                SelectItems(Main.lstWiz1, "Cost")
                Main.txtBoxWiz1.Text = "Frame"
                Main.btnWizOK1.PerformClick()
                Assert.Equal("Frame", Main.btnWizBig1.Text)
                Assert.False(Main.pnlWiz1.Visible)
                Main.btnWizBig1.PerformClick()
                ' Clear empties lstWiz1's selection, which the Cost selection made earlier must
                ' not survive.
                Main.btnWizClr1.PerformClick()
                Assert.Equal(0, Main.lstWiz1.SelectedItems.Count)
                Main.btnWizOK1.PerformClick()
                ' Restore does not touch this caption, so it is set back here for the tests that
                ' follow on the shared window.
                Main.btnWizBig1.Text = "Component 1"
            End Sub)
    End Sub

End Class
