Option Explicit On
Option Infer Off
Imports DataGridViewRadioButtonElements
''' <summary>
''' The form shows one row per entry of _contradiction and, on OK, turns the Yes/No answers into
''' index-aligned lists: principle numbers held as strings, the summed rank of each principle and
''' its summed weight.
''' </summary>
Public Class frmWeightParameterW

    ''' <summary>
    ''' Fills the grid when the form loads, adding rows in _contradiction order, which the OK
    ''' handler relies on when it reads grid row k alongside _contradiction(k).
    ''' </summary>
    Private Sub Weight_parameter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim x As String
        ' The objects created by these declarations are replaced at once by the grid's own columns
        ' below, so only the designer's columns receive the notification calls.
        Dim row As DataGridViewRadioButtonColumn = New DataGridViewRadioButtonColumn()

        Dim row1 As DataGridViewRadioButtonColumn = New DataGridViewRadioButtonColumn()

        Dim row2 As DataGridViewRadioButtonColumn = New DataGridViewRadioButtonColumn()

        ' Columns 1 to 3 are the Space, Time and Condition radio button columns built in the
        ' designer; column 0 is the read-only parameter name.
        row = CType(DataGridView2.Columns(1), DataGridViewRadioButtonColumn)
        row1 = CType(DataGridView2.Columns(2), DataGridViewRadioButtonColumn)
        row2 = CType(DataGridView2.Columns(3), DataGridViewRadioButtonColumn)

        ' Each column is notified after the designer has given it its Yes and No items and before
        ' any rows are added.
        row.NotifyItemsCollectionChanged()
        row1.NotifyItemsCollectionChanged()
        row2.NotifyItemsCollectionChanged()


        Try

            ' Clearing first makes the grid hold exactly one row per _contradiction entry, so grid
            ' row k and _contradiction(k) stay in step.
            DataGridView2.Rows.Clear()

            For Each x In _contradiction
                ' Every answer starts as "No", so a row the user leaves untouched takes the all-No
                ' path in the OK handler and receives the numD1 principles.
                DataGridView2.Rows.Add(x, "No", "No", "No")

            Next
            
        Catch ex As Exception

            ' A failure while filling rows is shown to the user and leaves the grid with only the
            ' rows added so far.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
        
    End Sub

    ''' <summary>
    ''' For each row, picks one or more principle arrays from the answers and merges them into
    ''' _principleArray, _rankArray and _weightArray: a principle seen for the first time is
    ''' appended with its rank and weight, while one already present has both added to its existing
    ''' entry. Example: a row answering Yes for Space and Time meets "26" in D1 with rank 10 and
    ''' again in D2 with rank 10, ending with a single entry of rank 20.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim I As Integer = 10
        Dim conflict_I As Integer = 10
        Dim k As Integer
        Dim D1, D2, D3, numD1 As String()
        ' Each rank array is parallel to the principle array of the same name, so rank_D1(0) = 30
        ' is the rank for D1(0); the lengths must match or reading a rank by the same index
        ' throws.
        Dim rank_D1, rank_D2, rank_D3, rank_numD1 As Integer() ''Add a ranking score
        ' aa, cc, ee and gg walk a principle array, while bb, dd, ff and hh search _principleArray
        ' for an existing entry.
        Dim aa, bb, cc, dd, ee, ff, gg, hh As Integer ''set counting Variables
        Try

            ' Clearing all four result lists first makes each OK press rebuild the results from
            ' scratch instead of adding onto an earlier run.
            _principleArray.Clear()
            _rankArray.Clear()
            _weightArray.Clear()
            _scoreArray.Clear()
            ''set up three grids for space,time and condition

            D1 = {1, 2, 3, 17, 13, 14, 7, 30, 4, 24, 26}
            ' The principle arrays are declared as String(), so the integer literals become
            ' strings such as "1" and "30", which is the form in which they are stored in and
            ' compared against _principleArray.
            rank_D1 = {30, 25, 20, 15, 10, 10, 10, 10, 10, 10, 10}
            D2 = {15, 10, 19, 11, 16, 21, 26, 18, 37, 34, 9, 20}
            rank_D2 = {30, 25, 20, 15, 10, 10, 10, 10, 10, 10, 10, 10}
            D3 = {35, 32, 36, 31, 38, 39, 28, 29}
            rank_D3 = {30, 25, 20, 15, 10, 10, 10, 10}
            numD1 = {1, 25, 40, 33, 12, 5, 6, 23, 22}
            ' numD1 is used only for rows answering No three times; its ranks do not fall in
            ' order, so "5" at index 5 gets 30, the same as "1".
            rank_numD1 = {30, 25, 20, 15, 10, 30, 20, 20, 20}


            ' Row k of the grid is read together with _contradiction(k); this holds because Load
            ' added the rows in that order and AllowUserToAddRows is False, so the user cannot add
            ' extra rows.
            For k = 0 To _contradiction.Count - 1

                ' Through this If/ElseIf, a row takes at most one of numD1 (all three No) or D1
                ' (Space Yes); Time and Condition are tested separately below, so one row can add
                ' D1, D2 and D3 together, and a row with Space No and Time Yes skips both of these
                ' branches.
                If DataGridView2.Rows(k).Cells(1).Value.ToString() = "No" And DataGridView2.Rows(k).Cells(2).Value.ToString() = "No" And DataGridView2.Rows(k).Cells(3).Value.ToString() = "No" Then
                    For aa = 0 To numD1.Length - 1
                        ' Contains compares against the stored strings, so a principle already
                        ' added by an earlier row or by another array is found here and goes to
                        ' the summing branch instead.
                        If Not _principleArray.Contains(numD1(aa)) Then
                            _principleArray.Add(Convert.ToString(numD1(aa)))
                            ' The rank and, below, the weight are appended straight after the
                            ' principle so the three lists keep the same index for the same
                            ' principle.
                            _rankArray.Add(rank_numD1(aa))
                            If _weight_value_improving.Count > 0 Then
                                For X1 As Integer = 0 To _weight_value_improving.Count - 1
                                    If _Weight_Factor_Improving(X1) = _contradiction(k) Then
                                        I = _weight_value_improving(X1)
                                        Exit For

                                    End If
                                    ' Reached with a true test only when no earlier entry matched,
                                    ' because a match leaves the loop first.
                                    If X1 = _weight_value_improving.Count - 1 Then
                                        I = 10
                                    End If
                                Next
                            End If
                            ' conflict_I is taken from _weight_value_stopping on a match and set
                            ' to 10 when X2 reaches the last stopping index first.
                            If _weight_value_stopping.Count > 0 Then
                                For X2 As Integer = 0 To _weight_value_stopping.Count - 1
                                    If _Weight_Factor_Stopping(X2) = _contradiction(k) Then
                                        conflict_I = _weight_value_stopping(X2)
                                        Exit For


                                    End If
                                    If X2 = _weight_value_stopping.Count - 1 Then
                                        conflict_I = 10
                                    End If
                                Next
                            End If

                            ' The weight of a new principle is the sum of both factor weights;
                            ' with no match on either side it is 10 + 10 = 20.
                            _weightArray.Add(I + conflict_I)

                        Else
                            ' A linear search finds the existing entry's index, and bb is then
                            ' used to update the rank and weight at that same position.
                            For bb = 0 To _principleArray.Count - 1
                                If _principleArray(bb) = numD1(aa) Then
                                    ' Example: a row answering No three times adds "1" with rank
                                    ' 30, and a later row answering Yes for Space meets "1" in D1
                                    ' and raises that entry to 60.
                                    _rankArray(bb) += rank_numD1(aa)
                                    If _weight_value_improving.Count > 0 Then
                                        For X3 As Integer = 0 To _weight_value_improving.Count - 1
                                            If _Weight_Factor_Improving(X3) = _contradiction(k) Then
                                                I = _weight_value_improving(X3)
                                                Exit For

                                            End If
                                            If X3 = _weight_value_improving.Count - 1 Then
                                                I = 10
                                            End If

                                        Next
                                    End If
                                    If _weight_value_stopping.Count > 0 Then
                                        For X4 As Integer = 0 To _weight_value_stopping.Count - 1
                                            If _Weight_Factor_Stopping(X4) = _contradiction(k) Then
                                                conflict_I = _weight_value_stopping(X4)
                                                Exit For


                                            End If
                                            If X4 = _weight_value_stopping.Count - 1 Then
                                                conflict_I = 10
                                            End If
                                        Next
                                    End If
                                    ' Weights accumulate the same way, so in the example above,
                                    ' with no matching factors, "1" reaches 20 + 20 = 40.
                                    _weightArray(bb) = _weightArray(bb) + I + conflict_I
                                    ' Each principle has a single entry, so the search can stop at
                                    ' the first match.
                                    Exit For

                                End If
                            Next
                        End If

                    Next


                ElseIf DataGridView2.Rows(k).Cells(1).Value.ToString() = "Yes" Then

                    ' Same merge as the numD1 path, using D1 and rank_D1 for rows to be separated
                    ' in space.
                    For cc = 0 To D1.Length - 1
                        If Not _principleArray.Contains(D1(cc)) Then

                            _principleArray.Add(Convert.ToString(D1(cc)))
                            _rankArray.Add(rank_D1(cc))
                            If _weight_value_improving.Count > 0 Then
                                For X5 As Integer = 0 To _weight_value_improving.Count - 1
                                    If _Weight_Factor_Improving(X5) = _contradiction(k) Then
                                        I = _weight_value_improving(X5)
                                        Exit For

                                    End If
                                    If X5 = _weight_value_improving.Count - 1 Then
                                        I = 10
                                    End If
                                Next
                            End If
                            If _weight_value_stopping.Count > 0 Then
                                For X6 As Integer = 0 To _weight_value_stopping.Count - 1
                                    If _Weight_Factor_Stopping(X6) = _contradiction(k) Then
                                        conflict_I = _weight_value_stopping(X6)
                                        Exit For


                                    End If
                                    If X6 = _weight_value_stopping.Count - 1 Then
                                        conflict_I = 10
                                    End If
                                Next
                            End If
                            _weightArray.Add(I + conflict_I)

                        Else
                            For dd = 0 To _principleArray.Count - 1
                                If _principleArray(dd) = D1(cc) Then
                                    _rankArray(dd) += rank_D1(cc)
                                    If _weight_value_improving.Count > 0 Then
                                        For X7 As Integer = 0 To _weight_value_improving.Count - 1
                                            If _Weight_Factor_Improving(X7) = _contradiction(k) Then
                                                I = _weight_value_improving(X7)
                                                Exit For

                                            End If
                                            If X7 = _weight_value_improving.Count - 1 Then
                                                I = 10
                                            End If
                                        Next
                                    End If
                                    If _weight_value_stopping.Count > 0 Then
                                        For X8 As Integer = 0 To _weight_value_stopping.Count - 1
                                            If _Weight_Factor_Stopping(X8) = _contradiction(k) Then
                                                conflict_I = _weight_value_stopping(X8)
                                                Exit For


                                            End If
                                            If X8 = _weight_value_stopping.Count - 1 Then
                                                conflict_I = 10
                                            End If
                                        Next
                                    End If
                                    _weightArray(dd) = _weightArray(dd) + I + conflict_I
                                    Exit For

                                End If
                            Next
                        End If

                    Next

                End If

                ' Time is tested with its own If rather than ElseIf, so its D2 principles are
                ' merged even when the row has already taken the D1 path.
                If DataGridView2.Rows(k).Cells(2).Value.ToString() = "Yes" Then


                    ' D2 shares "26" with D1, which is where the summing branch below adds rank to
                    ' an entry created in the space step of the same row.
                    For ee = 0 To D2.Length - 1
                        If Not _principleArray.Contains(D2(ee)) Then
                            _principleArray.Add(Convert.ToString(D2(ee)))
                            _rankArray.Add(rank_D2(ee))
                            If _weight_value_improving.Count > 0 Then
                                For X9 As Integer = 0 To _weight_value_improving.Count - 1
                                    If _Weight_Factor_Improving(X9) = _contradiction(k) Then
                                        I = _weight_value_improving(X9)
                                        Exit For

                                    End If
                                    If X9 = _weight_value_improving.Count - 1 Then
                                        I = 10
                                    End If
                                Next
                            End If
                            If _weight_value_stopping.Count > 0 Then
                                For X10 As Integer = 0 To _weight_value_stopping.Count - 1
                                    If _Weight_Factor_Stopping(X10) = _contradiction(k) Then
                                        conflict_I = _weight_value_stopping(X10)
                                        Exit For

                                    End If
                                    If X10 = _weight_value_stopping.Count - 1 Then
                                        conflict_I = 10
                                    End If
                                Next
                            End If
                            _weightArray.Add(I + conflict_I)
                        Else
                            For ff = 0 To _principleArray.Count - 1
                                If _principleArray(ff) = D2(ee) Then

                                    _rankArray(ff) += rank_D2(ee)
                                    If _weight_value_improving.Count > 0 Then
                                        For X11 As Integer = 0 To _weight_value_improving.Count - 1
                                            If _Weight_Factor_Improving(X11) = _contradiction(k) Then
                                                I = _weight_value_improving(X11)
                                                Exit For
                                            End If
                                            If X11 = _weight_value_improving.Count - 1 Then
                                                I = 10
                                            End If
                                        Next
                                    End If
                                    If _weight_value_stopping.Count > 0 Then
                                        For X12 As Integer = 0 To _weight_value_stopping.Count - 1
                                            If _Weight_Factor_Stopping(X12) = _contradiction(k) Then
                                                conflict_I = _weight_value_stopping(X12)
                                                Exit For
                                            End If
                                            If X12 = _weight_value_stopping.Count - 1 Then
                                                conflict_I = 10
                                            End If
                                        Next
                                    End If
                                    _weightArray(ff) = _weightArray(ff) + I + conflict_I
                                    Exit For
                                End If
                            Next
                        End If

                    Next

                End If


                ' Condition is also independent of the checks above; D3 shares no numbers with D1,
                ' D2 or numD1, so its entries are summed only when another row also answers Yes
                ' for Condition.
                If DataGridView2.Rows(k).Cells(3).Value.ToString() = "Yes" Then

                    For gg = 0 To D3.Length - 1
                        If Not _principleArray.Contains(D3(gg)) Then
                            _principleArray.Add(Convert.ToString(D3(gg)))
                            _rankArray.Add(rank_D3(gg))
                            If _weight_value_improving.Count > 0 Then
                                For X13 As Integer = 0 To _weight_value_improving.Count - 1
                                    If _Weight_Factor_Improving(X13) = _contradiction(k) Then
                                        I = _weight_value_improving(X13)
                                        Exit For

                                    End If
                                    If X13 = _weight_value_improving.Count - 1 Then
                                        I = 10
                                    End If
                                Next
                            End If
                            If _weight_value_stopping.Count > 0 Then
                                For X14 As Integer = 0 To _weight_value_stopping.Count - 1
                                    If _Weight_Factor_Stopping(X14) = _contradiction(k) Then
                                        conflict_I = _weight_value_stopping(X14)
                                        Exit For

                                    End If
                                    If X14 = _weight_value_stopping.Count - 1 Then
                                        conflict_I = 10
                                    End If
                                Next
                            End If
                            _weightArray.Add(I + conflict_I)
                        Else
                            For hh = 0 To _principleArray.Count - 1
                                If _principleArray(hh) = D3(gg) Then

                                    _rankArray(hh) += rank_D3(gg)

                                    If _weight_value_improving.Count > 0 Then
                                        For X15 As Integer = 0 To _weight_value_improving.Count - 1
                                            If _Weight_Factor_Improving(X15) = _contradiction(k) Then
                                                I = _weight_value_improving(X15)
                                                Exit For
                                            End If
                                            If X15 = _weight_value_improving.Count - 1 Then
                                                I = 10
                                            End If
                                        Next
                                    End If
                                    If _weight_value_stopping.Count > 0 Then
                                        For X16 As Integer = 0 To _weight_value_stopping.Count - 1
                                            If _Weight_Factor_Stopping(X16) = _contradiction(k) Then
                                                conflict_I = _weight_value_stopping(X16)
                                                Exit For

                                            End If
                                            If X16 = _weight_value_stopping.Count - 1 Then
                                                conflict_I = 10
                                            End If
                                        Next
                                    End If
                                    _weightArray(hh) = _weightArray(hh) + I + conflict_I
                                    Exit For

                                End If
                            Next
                        End If

                    Next

                End If


            Next
            ' The window closes only after every row has been merged; an exception jumps to the
            ' message box below, keeps the form open and leaves the lists holding whatever was
            ' merged before the failure.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")


        End Try

    End Sub
End Class
