''' <summary>Process on the Matrix page: the ranked principles for each kind of selection.</summary>
<Collection("Window thread")>
Public Class RankingTests

    ''' <summary>
    ''' Selects the given names on both sides, runs the ranking with GlassButton1 and returns the
    ''' comma-separated principle IDs from lblSuggestedPrinciples. An empty array clears nothing on
    ''' purpose; it simply selects nothing.
    ''' </summary>
    Private Shared Function Process(ByVal improving() As String, ByVal worsening() As String, Optional ByVal dialogs As Dialogs = Nothing) As String
        Dim window As frmMain = Main
        SelectItems(window.lstImproving, improving)
        SelectItems(window.lstStopping, worsening)
        window.GlassButton1.PerformClick()
        Return window.lblSuggestedPrinciples.Text
    End Function

    ''' <summary>
    ''' Clicks a domain radio and pumps messages, so the lists are reloaded before any selection is
    ''' made.
    ''' </summary>
    Private Shared Sub Domain(ByVal radio As RadioButton)
        radio.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub NothingSelectedShowsTheDefaultOrderAsTiles()
        ' With nothing selected the default order is shown, the no-selection label appears, and
        ' both tile panels hold all 40 principles.
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                Dim shown As String = Process({}, {})
                Assert.StartsWith("35, 3, 13, 28, 2", shown)
                Assert.True(Main.lblNoSelection.Visible)
                Assert.Equal(40, Main.flpShock.Controls.Count)
                Assert.Equal(40, Main.flpShock2.Controls.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub WorseningOnlyRanksTheAveragedListAndShowsItsCategories()
        ' With only a worsening parameter, the result equals the AveragedList column of
        ' ParameterID 9 (Speed), and lblAlways lists that parameter's categories.
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                Assert.Equal(Db.Value("SELECT AveragedList FROM TechParameter WHERE ParameterID=9"), Process({}, {"Speed"}))
                Assert.Equal("Time,Condition", Main.lblAlways.Text)
                Assert.True(Main.lblAlways.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImprovingOnlyRanksTheAveragedList()
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                ' Force alone on the improving side gives ParameterID 10's averaged list
                ' unchanged.
                Assert.Equal(Db.Value("SELECT AveragedList FROM TechParameter WHERE ParameterID=10"), Process({"Force"}, {}))
                ' 35 is in all four lists (10 + 20 + 15 + 10 = 55), and their summed weight of 40
                ' doubles it past 40, which three lists give 75
                Assert.StartsWith("35, 40", Process({"Weight of moving object", "Weight of stationary object", "Volume of stationary object", "Speed"}, {}))
            End Sub)
    End Sub

    <Fact>
    Public Sub BothSidesRankTheMatrixCellInEachDomain()
        ' With one parameter on each side, the result equals the matrix cell keyed
        ' "improving,worsening" ID. The business and IT domains read their own principle columns,
        ' and the test ends on Technical so the other tests find it selected.
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                Assert.Equal(Db.Cell("9,10"), Process({"Speed"}, {"Force"}))
                Domain(Main.rdoBizMan)
                Assert.Equal(Db.Cell("1,2", "PrincipleBM"), Process({"Cost"}, {"Revenue"}))
                Domain(Main.rdoIT)
                Assert.Equal(Db.Cell("3,1", "PrincipleIT"), Process({"Security"}, {"Response time"}))
                Domain(Main.rdoTechnical)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrinciplesOfSeveralCellsAddUp()
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                ' cells 1,10 = 32, 4, 8, 22 and 2,10 = 17, 25: 32 and 17 tie at 40, the first cell's stays ahead
                Dim shown As String = Process({"Weight of moving object", "Weight of stationary object"}, {"Force"})
                Assert.Equal("32, 17, 4, 25, 8, 22", shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub AWeightFactorMovesItsParameterUp()
        OnUi(
            Sub()
                ' In frmWeightImproving, 101 is out of range and gives the one "1-100" message,
                ' then 100 is accepted. The weights become 10 for the first row and 100 for the
                ' second, which lifts cell 2,10's principles 17 and 25 above cell 1,10's 32.
                Domain(Main.rdoTechnical)
                Dim window As frmMain = Main
                SelectItems(window.lstImproving, "Weight of moving object", "Weight of stationary object")
                SelectItems(window.lstStopping, "Force")
                Using dialogs As New Dialogs
                    dialogs.OnShown(GetType(frmWeightImproving)) =
                        Sub(f)
                            Dim weights As frmWeightImproving = CType(f, frmWeightImproving)
                            Assert.Equal("Weight of stationary object", weights.DataGridView1.Rows(1).Cells(0).Value)
                            weights.DataGridView1.Rows(1).Cells("Weight").Value = "101"
                            weights.btnOK.PerformClick()
                            weights.DataGridView1.Rows(1).Cells("Weight").Value = "100"
                            weights.btnOK.PerformClick()
                        End Sub
                    window.ChangeWeightFactorToolStripMenuItem1.PerformClick()
                    Assert.Equal(1, dialogs.Messages.Count)
                    Assert.Contains("1-100", dialogs.Messages(0))
                End Using
                Assert.Equal(New Object() {10, 100}, weight_value_improving.ToArray())
                window.GlassButton1.PerformClick()
                Assert.StartsWith("17, 25, 32", window.lblSuggestedPrinciples.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheWorseningWeightDialogStoresItsWeights()
        OnUi(
            Sub()
                ' Row 0 set to 40 leaves row 1 at 10. A second edit of row 1 to 0 is refused with
                ' the range message, and Close ends the dialog after that refusal.
                Domain(Main.rdoTechnical)
                SelectItems(Main.lstStopping, "Speed", "Force")
                Using dialogs As New Dialogs
                    dialogs.OnShown(GetType(frmWeightStopping)) =
                        Sub(f)
                            Dim weights As frmWeightStopping = CType(f, frmWeightStopping)
                            weights.DataGridView1.Rows(0).Cells("Weight").Value = "40"
                            weights.btnOK.PerformClick()
                        End Sub
                    Main.ChangeWeightFactorToolStripMenuItem.PerformClick()
                    Assert.Empty(dialogs.Messages)
                End Using
                Assert.Equal(New Object() {40, 10}, weight_value_stopping.ToArray())
                Using dialogs As New Dialogs
                    dialogs.OnShown(GetType(frmWeightStopping)) =
                        Sub(f)
                            Dim weights As frmWeightStopping = CType(f, frmWeightStopping)
                            weights.DataGridView1.Rows(1).Cells("Weight").Value = "0"
                            weights.btnOK.PerformClick()
                            weights.Close()
                        End Sub
                    Main.ChangeWeightFactorToolStripMenuItem.PerformClick()
                    Assert.Contains("1-100", dialogs.Messages(0))
                End Using
                ' a row out of range leaves the stored weights as they were
                Assert.Equal(New Object() {40, 10}, weight_value_stopping.ToArray())
            End Sub)
    End Sub

    ''' <summary>
    ''' Answers frmWeightParameter by setting the first row's second column to "Yes" and confirming.
    ''' The tests that put one parameter on both sides install it before Process, so the dialog
    ''' doesn't wait for input.
    ''' </summary>
    Private Shared Sub SpaceOnly(ByVal dialogs As Dialogs)
        dialogs.OnShown(GetType(frmWeightParameter)) =
            Sub(f)
                Dim grid As DataGridView = CType(f, frmWeightParameter).DataGridView2
                grid.Rows(0).Cells(1).Value = "Yes"
                CType(f, frmWeightParameter).btnOK.PerformClick()
            End Sub
    End Sub

    <Fact>
    Public Sub TheSameParameterOnBothSidesRanksTheSeparationPrinciples()
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                Using dialogs As New Dialogs
                    SpaceOnly(dialogs)
                    ' Speed on both sides, with only the first row marked Yes, must yield this
                    ' fixed list of 11 principles and no message.
                    Assert.Equal("1, 2, 3, 17, 13, 14, 7, 30, 4, 24, 26", Process({"Speed"}, {"Speed"}))
                    Assert.Empty(dialogs.Messages)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TheOtherPairsOfAContradictionAreAddedToIt()
        OnUi(
            Sub()
                Domain(Main.rdoTechnical)
                Using dialogs As New Dialogs
                    SpaceOnly(dialogs)
                    ' Speed against itself gives the space principles (1 first, at 30); Force against Speed
                    ' adds cell 10,9 = 18, 22, whose first principle scores 40
                    Dim shown As String = Process({"Speed", "Force"}, {"Speed"})
                    Assert.StartsWith("18, 22, 1, 2, 3, 17", shown)
                    ' 13 entries are the 11 from Speed against itself plus 18 and 22 from cell
                    ' 10,9, none of which repeats, so each principle appears once.
                    Assert.Equal(13, shown.Split(","c).Length)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub SpecialPrinciplesAreAddedForTechnicalAndRefusedElsewhere()
        OnUi(
            Sub()
                ' With Special Principles checked, Length of moving object alone must add 14 and
                ' 17. Under the business domain the item is clicked again, and processing must
                ' show the Technical-only message and leave the item unchecked, so later technical
                ' tests start without it.
                Domain(Main.rdoTechnical)
                Main.MnuItemSpecialPrinciples.PerformClick()
                Assert.True(Main.MnuItemSpecialPrinciples.Checked)
                Dim shown As List(Of String) = Process({"Length of moving object"}, {}).Split(","c).Select(Function(p) p.Trim()).ToList()
                Assert.Contains("14", shown)
                Assert.Contains("17", shown)

                Domain(Main.rdoBizMan)
                Main.MnuItemSpecialPrinciples.PerformClick()
                Using dialogs As New Dialogs
                    Process({"Cost"}, {})
                    Assert.Contains("Special Principles only available in Technical category", dialogs.Messages)
                End Using
                Assert.False(Main.MnuItemSpecialPrinciples.Checked)
                Domain(Main.rdoTechnical)
            End Sub)
    End Sub

End Class
