Public Class frmWeightParameter

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs when the form opens and fills the grid with one row for each entry of contradiction, in
    ''' list order, so row index i in the OK handler refers to the same entry as contradiction(i).
    ''' Every row starts with Space, Time and Condition all set to "No".
    ''' </summary>
    Private Sub Weight_parameter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Column2 As New DataGridViewRadioButtonElements.DataGridViewRadioButtonColumn
        Dim Column3 As New DataGridViewRadioButtonElements.DataGridViewRadioButtonColumn
        Dim Column4 As New DataGridViewRadioButtonElements.DataGridViewRadioButtonColumn

        ' Grid columns 1 to 3 are the Space, Time and Condition choice columns added in the
        ' designer. Column 0 is the read-only parameter name, so the casts depend on that column
        ' order.
        Column2 = CType(DataGridView2.Columns(1), DataGridViewRadioButtonElements.DataGridViewRadioButtonColumn)
        Column3 = CType(DataGridView2.Columns(2), DataGridViewRadioButtonElements.DataGridViewRadioButtonColumn)
        Column4 = CType(DataGridView2.Columns(3), DataGridViewRadioButtonElements.DataGridViewRadioButtonColumn)

        ' Each of the three choice columns is notified before any row is added, so the rows built
        ' below are created after the notification.
        Column2.NotifyItemsCollectionChanged()
        Column3.NotifyItemsCollectionChanged()
        Column4.NotifyItemsCollectionChanged()

        Try
            Dim i As String

            ' Clearing first means that opening the form again never stacks a second set of rows
            ' on top of earlier ones.
            DataGridView2.Rows.Clear()

            For Each i In contradiction
                ' The text values "No" must match one of the designer's "Yes"/"No" items exactly,
                ' because the OK handler compares the cell values as plain strings.
                Me.DataGridView2.Rows.Add(New Object() {i, "No", "No", "No"})
            Next

        Catch ex As Exception
            ' Any error while filling the grid is shown to the user. The form still opens,
            ' possibly with fewer rows than contradiction has entries.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

        Dim radio As New RadioButton


    End Sub

    ''' <summary>
    ''' Turns the grid choices into three parallel lists: principleArray holds principle numbers as
    ''' strings, rankArray holds their summed rank points and weightArray holds their summed user
    ''' weights. The lists are left filled when the form closes. Index y refers to the same
    ''' principle in all three lists, because every Add to principleArray is paired with one Add to
    ''' each of the other two.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Both values carry over from one lookup to the next. They start at 10, so if the
            ' weight lists are empty they are never changed and every contribution weighs 10 + 10
            ' = 20.
            Dim improving, stopping As Integer
            improving = 10 : stopping = 10 'initialising the variable

            ' Clearing all result lists first means each OK press reflects only the current grid.
            ' scoreArray is emptied here but nothing in this handler adds to it.
            principleArray.Clear()
            rankArray.Clear()
            weightArray.Clear()
            scoreArray.Clear()


            ' Each principle table is a pair of parallel arrays. The string array gives principle
            ' numbers and the matching Integer array gives rank points at the same index, so both
            ' arrays of a pair must keep the same length and order.
            Dim spaceString() As String = {CStr(1), CStr(2), CStr(3), CStr(17), CStr(13), CStr(14), CStr(7), CStr(30), CStr(4), CStr(24), CStr(26)}
            ' Points fall with position in the table: the first principle of a selected table
            ' earns 30, the second 25, then 20 and 15, and the rest earn 10.
            Dim spaceRanking() As Integer = {30, 25, 20, 15, 10, 10, 10, 10, 10, 10, 10}
            Dim timeString() As String = {CStr(15), CStr(10), CStr(19), CStr(11), CStr(16), CStr(21), CStr(26), CStr(18), CStr(37), CStr(34), CStr(9), CStr(20)}
            Dim timeRanking() As Integer = {30, 25, 20, 15, 10, 10, 10, 10, 10, 10, 10, 10}
            Dim conditionString() As String = {CStr(35), CStr(32), CStr(36), CStr(31), CStr(38), CStr(39), CStr(28), CStr(29)}
            Dim conditionRanking() As Integer = {30, 25, 20, 15, 10, 10, 10, 10}
            ' This table is used only for a row with no "Yes" at all. Its points do not fall
            ' steadily with position, so for example the sixth entry earns 30 again.
            Dim others() As String = {CStr(1), CStr(25), CStr(40), CStr(33), CStr(12), CStr(5), CStr(6), CStr(23), CStr(22)}
            Dim othersRanking() As Integer = {30, 25, 20, 15, 10, 30, 20, 20, 20}

            ' The loop count comes from contradiction, not from the grid. It relies on the grid
            ' still having one row per entry, as the Load handler built it. An index error here
            ' lands in the Catch, and the form then stays open.
            For i = 0 To contradiction.Count() - 1
                ' A row counts as all "No" only if all three cells read exactly "No". If any cell
                ' Value is Nothing, ToString throws and the whole calculation stops in the Catch.
                If DataGridView2.Rows(i).Cells(1).Value.ToString = "No" And _
                    DataGridView2.Rows(i).Cells(2).Value.ToString = "No" And _
                    DataGridView2.Rows(i).Cells(3).Value.ToString = "No" Then

                    ' All nine "others" principles get added to or updated for this row.
                    For j = 0 To others.Length() - 1
                        ' A principle appearing for the first time is appended with its table
                        ' points. A repeated one is merged into its existing entry in the Else
                        ' branch, so each principle number appears only once in principleArray.
                        If principleArray.Contains(others(j)) = False Then
                            principleArray.Add(Convert.ToString(others(j)))
                            rankArray.Add(othersRanking(j))


                            ' When the user gave no improving weights, this block is skipped and
                            ' improving keeps its previous value.
                            If weight_value_improving.Count() > 0 Then
                                For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                    ' The first name in Weight_Factor_Improving equal to this
                                    ' row's parameter wins, and its value at the same index in
                                    ' weight_value_improving becomes the weight.
                                    If Weight_Factor_Improving(w) = contradiction(i) Then
                                        improving = weight_value_improving(w)
                                        Exit For
                                    Else
                                        ' Only after the last entry fails to match does the weight
                                        ' fall back to 10. So a parameter without a user weight
                                        ' counts as 10, not as the previous row's value.
                                        If w = weight_value_improving.Count() - 1 Then
                                            improving = 10
                                        End If
                                    End If
                                Next
                            End If

                            ' The stopping lookup mirrors the improving one, using
                            ' Weight_Factor_Stopping and weight_value_stopping, with 10 when no
                            ' name matches.
                            If weight_value_stopping.Count() > 0 Then
                                For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                    If Weight_Factor_Stopping(x) = contradiction(i) Then
                                        stopping = weight_value_stopping(x)
                                        Exit For
                                    Else
                                        If x = weight_value_stopping.Count() - 1 Then
                                            stopping = 10
                                        End If
                                    End If
                                Next
                            End If

                            ' The weight stored for a new principle is the improving value plus
                            ' the stopping value of the row that introduced it. For example, a
                            ' user weight of 50 with no stopping match gives 50 + 10 = 60.
                            weightArray.Add(improving + stopping)
                        Else

                            ' A linear search finds the existing index of the principle. The
                            ' Contains check above guarantees a match, and Exit For stops at the
                            ' first one.
                            For y = 0 To principleArray.Count() - 1
                                If principleArray(y) = others(j) Then
                                    ' Rank points add up across rows. If two all-"No" rows both
                                    ' bring principle "25", its rank becomes 25 + 25 = 50.
                                    rankArray(y) += othersRanking(j)

                                    If weight_value_improving.Count() > 0 Then
                                        For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                            If Weight_Factor_Improving(w) = contradiction(i) Then
                                                improving = weight_value_improving(w)
                                                Exit For
                                            Else
                                                If w = weight_value_improving.Count() - 1 Then
                                                    improving = 10
                                                End If
                                            End If
                                        Next
                                    End If

                                    If weight_value_stopping.Count() > 0 Then
                                        For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                            If Weight_Factor_Stopping(x) = contradiction(i) Then
                                                stopping = weight_value_stopping(x)
                                                Exit For
                                            Else
                                                If x = weight_value_stopping.Count() - 1 Then
                                                    stopping = 10
                                                End If
                                            End If
                                        Next
                                    End If
                                    ' Weight adds up in the same way as rank. The first row with
                                    ' weights 10 and 10 gives 20, and a second row with improving
                                    ' 50 and stopping 10 raises it to 20 + 60 = 80.
                                    weightArray(y) = weightArray(y) + improving + stopping
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                Else
                    ' The three choice columns are checked independently, so a row with two or
                    ' three "Yes" cells adds principles from every selected table. Principles
                    ' shared by two tables, such as "26" in Space and Time, collect points from
                    ' both.
                    If DataGridView2.Rows(i).Cells(1).Value.ToString = "Yes" Then
                        ' The Space table is merged with the same add-or-accumulate steps as the
                        ' "others" table. A single Space row with no weights yields 11 principles
                        ' ranked 30, 25, 20, 15 and then 10, each weighing 20.
                        For j = 0 To spaceString.Length() - 1
                            If principleArray.Contains(spaceString(j)) = False Then
                                principleArray.Add(Convert.ToString(spaceString(j)))
                                rankArray.Add(spaceRanking(j))

                                If weight_value_improving.Count() > 0 Then
                                    For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                        If Weight_Factor_Improving(w) = contradiction(i) Then
                                            improving = weight_value_improving(w)
                                            Exit For
                                        Else
                                            If w = weight_value_improving.Count() - 1 Then
                                                improving = 10
                                            End If
                                        End If
                                    Next
                                End If

                                If weight_value_stopping.Count() > 0 Then
                                    For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                        If Weight_Factor_Stopping(x) = contradiction(i) Then
                                            stopping = weight_value_stopping(x)
                                            Exit For
                                        Else
                                            If x = weight_value_stopping.Count() - 1 Then
                                                stopping = 10
                                            End If
                                        End If
                                    Next
                                End If

                                ' A new principle's weight comes from the row that first brought
                                ' it in. A later row changes it only through the accumulate branch
                                ' below.
                                weightArray.Add(improving + stopping)
                            Else

                                For y = 0 To principleArray.Count() - 1
                                    If principleArray(y) = spaceString(j) Then
                                        rankArray(y) += spaceRanking(j)

                                        If weight_value_improving.Count() > 0 Then
                                            For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                                If Weight_Factor_Improving(w) = contradiction(i) Then
                                                    improving = weight_value_improving(w)
                                                    Exit For
                                                Else
                                                    If w = weight_value_improving.Count() - 1 Then
                                                        improving = 10
                                                    End If
                                                End If
                                            Next
                                        End If

                                        If weight_value_stopping.Count() > 0 Then
                                            For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                                If Weight_Factor_Stopping(x) = contradiction(i) Then
                                                    stopping = weight_value_stopping(x)
                                                    Exit For
                                                Else
                                                    If x = weight_value_stopping.Count() - 1 Then
                                                        stopping = 10
                                                    End If
                                                End If
                                            Next
                                        End If
                                        ' This keeps weightArray aligned with rankArray at index
                                        ' y, so both lists describe the same principle.
                                        weightArray(y) = weightArray(y) + improving + stopping
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                    End If
                    ' The Time table contributes its 12 principles. Principle "26" may already be
                    ' present from Space, and in that case it lands in the accumulate branch.
                    If DataGridView2.Rows(i).Cells(2).Value.ToString = "Yes" Then
                        For j = 0 To timeString.Length() - 1
                            If principleArray.Contains(timeString(j)) = False Then
                                principleArray.Add(Convert.ToString(timeString(j)))
                                rankArray.Add(timeRanking(j))

                                If weight_value_improving.Count() > 0 Then
                                    For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                        If Weight_Factor_Improving(w) = contradiction(i) Then
                                            improving = weight_value_improving(w)
                                            Exit For
                                        Else
                                            If w = weight_value_improving.Count() - 1 Then
                                                improving = 10
                                            End If
                                        End If
                                    Next
                                End If

                                If weight_value_stopping.Count() > 0 Then
                                    For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                        If Weight_Factor_Stopping(x) = contradiction(i) Then
                                            stopping = weight_value_stopping(x)
                                            Exit For
                                        Else
                                            If x = weight_value_stopping.Count() - 1 Then
                                                stopping = 10
                                            End If
                                        End If
                                    Next
                                End If

                                weightArray.Add(improving + stopping)
                            Else

                                For y = 0 To principleArray.Count() - 1
                                    If principleArray(y) = timeString(j) Then
                                        rankArray(y) += timeRanking(j)

                                        If weight_value_improving.Count() > 0 Then
                                            For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                                If Weight_Factor_Improving(w) = contradiction(i) Then
                                                    improving = weight_value_improving(w)
                                                    Exit For
                                                Else
                                                    If w = weight_value_improving.Count() - 1 Then
                                                        improving = 10
                                                    End If
                                                End If
                                            Next
                                        End If

                                        If weight_value_stopping.Count() > 0 Then
                                            For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                                If Weight_Factor_Stopping(x) = contradiction(i) Then
                                                    stopping = weight_value_stopping(x)
                                                    Exit For
                                                Else
                                                    If x = weight_value_stopping.Count() - 1 Then
                                                        stopping = 10
                                                    End If
                                                End If
                                            Next
                                        End If
                                        weightArray(y) = weightArray(y) + improving + stopping
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                    End If
                    ' The Condition table contributes its 8 principles. None of its numbers appear
                    ' in the Space or Time tables, but a previous row can still have added them.
                    If DataGridView2.Rows(i).Cells(3).Value.ToString = "Yes" Then
                        For j = 0 To conditionString.Length() - 1
                            If principleArray.Contains(conditionString(j)) = False Then
                                principleArray.Add(Convert.ToString(conditionString(j)))
                                rankArray.Add(conditionRanking(j))

                                If weight_value_improving.Count() > 0 Then
                                    For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                        If Weight_Factor_Improving(w) = contradiction(i) Then
                                            improving = weight_value_improving(w)
                                            Exit For
                                        Else
                                            If w = weight_value_improving.Count() - 1 Then
                                                improving = 10
                                            End If
                                        End If
                                    Next
                                End If

                                If weight_value_stopping.Count() > 0 Then
                                    For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                        If Weight_Factor_Stopping(x) = contradiction(i) Then
                                            stopping = weight_value_stopping(x)
                                            Exit For
                                        Else
                                            If x = weight_value_stopping.Count() - 1 Then
                                                stopping = 10
                                            End If
                                        End If
                                    Next
                                End If

                                weightArray.Add(improving + stopping)
                            Else

                                For y = 0 To principleArray.Count() - 1
                                    If principleArray(y) = conditionString(j) Then
                                        rankArray(y) += conditionRanking(j)

                                        If weight_value_improving.Count() > 0 Then
                                            For w = 0 To weight_value_improving.Count() - 1 'consider the user choice for each weight factor
                                                If Weight_Factor_Improving(w) = contradiction(i) Then
                                                    improving = weight_value_improving(w)
                                                    Exit For
                                                Else
                                                    If w = weight_value_improving.Count() - 1 Then
                                                        improving = 10
                                                    End If
                                                End If
                                            Next
                                        End If

                                        If weight_value_stopping.Count() > 0 Then
                                            For x = 0 To weight_value_stopping.Count() - 1 'consider the user choice for each weight factor
                                                If Weight_Factor_Stopping(x) = contradiction(i) Then
                                                    stopping = weight_value_stopping(x)
                                                    Exit For
                                                Else
                                                    If x = weight_value_stopping.Count() - 1 Then
                                                        stopping = 10
                                                    End If
                                                End If
                                            Next
                                        End If
                                        ' After the last row, each weightArray entry holds the
                                        ' sum, over every row and table that named that principle,
                                        ' of that row's improving plus stopping weight.
                                        weightArray(y) = weightArray(y) + improving + stopping
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If
            Next
            ' The form closes only when every row was processed without an exception, so a partly
            ' built result is never followed by a normal close.
            Me.Close()

        Catch ex As Exception
            ' On failure the message is shown and the form stays open. The result lists may be
            ' left partly filled from the rows handled before the error.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
End Class
