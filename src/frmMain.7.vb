Imports System.Data.OleDb
Imports System.Text
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ranks the principles recommended for the parameters in ylist, using the stopping weights,
    ''' and returns the principle names by descending score. checkedWeight (names), rank (summed
    ''' position scores) and weightArray3 (summed weights) are parallel: index k in each refers to
    ''' the same principle, so every add or move must touch them together. If a lookup or conversion
    ''' throws, the message is shown and the function returns Nothing.
    ''' </summary>
    Private Function check_syntax2w(ByVal xlist As ArrayList, ByVal ylist As ArrayList) As ArrayList
        Dim checkedWeight As New ArrayList
        Dim filtered As New ArrayList
        Dim rank As New ArrayList
        Dim weightArray3 As New ArrayList
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet

        Try

            ' One command object is reused for every parameter; only its text and bound value
            ' change per pass.
            cmd = oledbConn.CreateCommand
            checkedWeight.Clear()
            filtered.Clear()
            rank.Clear()
            weightArray3.Clear()
            Dim sql, c As String
            ' True only while the first parameter's list is processed. That list is appended
            ' without duplicate checks, and later lists merge into it.
            Dim flag = True
            Dim y As String
            Dim v, sum, x, scr, i, j, k As Integer
            Dim string1 As New StringBuilder
            Dim categoryArray As New ArrayList

            ' Each pass opens and closes the shared connection around its query, so the connection
            ' must be closed when the function is entered, since opening an open OleDbConnection
            ' throws.
            For Each str_v As String In ylist
                oledbConn.Open()
                ' The column name is built from language, so the match is on the parameter text in
                ' the current language. The value itself is bound positionally to the single ?
                ' placeholder.
                sql = "SELECT" & " " & "AveragedList FROM" & " " & tableName & " " & "WHERE ParameterDesc" & language & "=?"
                cmd.CommandText = sql
                ' Clearing keeps exactly one value bound to the one placeholder while the command
                ' is reused.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", str_v)
                da.SelectCommand = cmd
                ' ds is reused. Without clearing, Fill would add this parameter's row after the
                ' earlier ones, and Rows(0) would keep returning the first parameter's list.
                ds.Clear()
                da.Fill(ds)
                ' Only the first matching row is used; with no match Rows(0) throws, and the Catch
                ' reports it.
                y = ds.Tables(0).Rows(0).Item("AveragedList")
                oledbConn.Close()
                v = 0

                ' Spaces are removed before splitting, so "A, B,C" yields A, B and C. v counts the
                ' position within this list.
                For Each words As String In (Replace(y, " ", "")).Split(",")
                    ' Position score: 40 for the first entry, falling by 5 to 15 for the sixth,
                    ' then 10 for every later entry. A list C,D,E gives C 40, D 35 and E 30.
                    If v = 0 Then
                        scr = 40
                    ElseIf v = 1 Then
                        scr = 35
                    ElseIf v = 2 Then
                        scr = 30
                    ElseIf v = 3 Then
                        scr = 25
                    ElseIf v = 4 Then
                        scr = 20
                    ElseIf v = 5 Then
                        scr = 15
                    Else
                        scr = 10
                    End If


                    ' For the first list every entry is appended, with its position score and the
                    ' current parameter's weight.
                    If flag = True Then
                        'adding the words to the arraylist
                        checkedWeight.Add(words)
                        rank.Add(scr)

                        'for setting the weightageArray
                        If weight_value_stopping.Count > 0 Then

                            ' Weight_Factor_Stopping and weight_value_stopping are read as
                            ' parallel lists. The weight at the index whose factor equals this
                            ' parameter is used; if the loop reaches the last index without a
                            ' match, 10 is used. With factors A,B and weights 30,50, parameter B
                            ' gets 50 and C gets 10.
                            For i = 0 To weight_value_stopping.Count - 1
                                If Weight_Factor_Stopping(i) = str_v Then
                                    weightArray3.Add(weight_value_stopping(i))
                                    Exit For
                                ElseIf i = weight_value_stopping.Count - 1 Then
                                    weightArray3.Add(10)
                                End If
                            Next
                        Else
                            ' With no stopping weights set, every parameter counts 10.
                            weightArray3.Add(10)
                        End If
                    Else

                        ' Later lists append new principles the same way. A principle already
                        ' present instead has its score and weight added to its existing entry.
                        If Not (checkedWeight.Contains(words)) Then
                            'adding the words to the arraylist
                            checkedWeight.Add(words)
                            rank.Add(scr)
                            'setting the weightage array
                            If weight_value_stopping.Count > 0 Then
                                For j = 0 To weight_value_stopping.Count - 1
                                    If Weight_Factor_Stopping(j) = str_v Then
                                        weightArray3.Add(weight_value_stopping(j))
                                        Exit For
                                    ElseIf j = weight_value_stopping.Count - 1 Then
                                        weightArray3.Add(10)
                                    End If
                                Next
                            Else
                                weightArray3.Add(10)
                            End If
                        Else

                            'sum up and put the ranks into the array
                            For k = 0 To checkedWeight.Count - 1
                                ' At the existing entry k, this position's score is added, then
                                ' this parameter's weight (or 10 when it has none), and the search
                                ' stops.
                                If checkedWeight.Item(k) = words Then
                                    rank(k) = rank(k) + scr
                                    'setting the weightage array
                                    If weight_value_stopping.Count > 0 Then


                                        For x = 0 To weight_value_stopping.Count - 1
                                            If Weight_Factor_Stopping(x) = str_v Then
                                                weightArray3(k) = weightArray3(k) + weight_value_stopping(x)
                                                Exit For
                                            ElseIf x = weight_value_stopping.Count - 1 Then
                                                weightArray3(k) = weightArray3(k) + 10
                                            End If
                                        Next

                                        Exit For
                                    Else
                                        weightArray3(k) = weightArray3(k) + 10
                                    End If
                                End If
                            Next

                        End If

                    End If
                    v = v + 1
                Next

                ' From here on, entries are checked against those already collected.
                flag = False

                Dim cmd1 As New OleDbCommand
                Dim da1 As New OleDbDataAdapter
                Dim ds1 As New DataSet
                cmd1 = oledbConn.CreateCommand
                oledbConn.Open()
                sql = "SELECT" & " " & "category FROM" & " " & tableName & " " & "WHERE ParameterDesc" & language & "=?"
                cmd1.CommandText = sql
                cmd1.Parameters.AddWithValue("?", str_v)
                da1.SelectCommand = cmd1
                ds1.Clear()
                da1.Fill(ds1)
                oledbConn.Close()
                c = ds1.Tables(0).Rows(0).Item("category")
                For Each variables3 As String In (Replace(c, " ", "")).Split(",")
                    If Not categoryArray.Contains(variables3.ToString) Then
                        categoryArray.Add(variables3.ToString)
                    End If
                Next

            Next

            For Each str As String In categoryArray
                string1.Append(str)
                string1.Append(",")
            Next

            'additional functionality added to re-arrange
            sum = 0
            j = 0

            ' Final score = summed position score × CInt(Log10(summed weight + 1)). Weights 3 to
            ' 30 give a factor of 1, 31 to 315 a factor of 2, and 0 to 2 a factor of 0. Example: a
            ' principle first under a parameter weighted 30 and third under one weighted 10 has
            ' rank 70 and weight 40; Log10(41) ≈ 1.61 rounds to 2, giving 140.
            For Each [value] As String In checkedWeight
                Dim a = CDbl(weightArray3(sum) + 1)
                Dim n = CInt(Log10(a))
                Dim m = CInt(rank(sum) * n)
                ' filtered holds the scores in the same order as checkedWeight, so an index still
                ' links a score to its name.
                filtered.Add(m)
                sum = sum + 1
            Next

            ' Descending sort that keeps filtered and checkedWeight in step. When score j beats
            ' score i, j's value is placed at i and the old i value is reinserted at i+1, shifting
            ' the entries between them down by one. Example: 40,75,30 becomes 75,40,30, with the
            ' names moved the same way. Equal scores never trigger a move, so ties keep their list
            ' order.
            For i = 0 To filtered.Count - 1
                For j = i + 1 To (filtered.Count - 1)
                    If filtered.Item(i) < filtered.Item(j) Then
                        Dim temp As Integer = filtered.Item(i)
                        filtered.Item(i) = filtered.Item(j)
                        Dim temp1 As String = checkedWeight.Item(i)
                        checkedWeight.Item(i) = checkedWeight.Item(j)

                        filtered.RemoveAt(j)
                        filtered.Insert(i + 1, temp)

                        checkedWeight.RemoveAt(j)
                        checkedWeight.Insert(i + 1, temp1)
                    End If
                Next
            Next

            ' Only the names are returned; the scores stay in the local filtered list.
            check_syntax2w = checkedWeight

        Catch ex As Exception
            ' The failure is shown to the user; the function result is then Nothing because it was
            ' never assigned.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
            If oledbConn.State = System.Data.ConnectionState.Open Then oledbConn.Close()
        End Try
    End Function


    ''' <summary>
    ''' Same ranking as check_syntax2w, but for the items selected in lstImproving with the
    ''' improving weights. Results go into the form's principleArray, rankArray, weightArray and
    ''' scoreArray, which are cleared first so each call starts fresh. There is no Try here, so a
    ''' missing row or an already open connection propagates to the caller.
    ''' </summary>
    Private Sub check_syntax3()

        Dim ranks As Integer
        Dim cmd1 As New OleDbCommand
        Dim da1 As New OleDbDataAdapter
        Dim ds1 As New DataSet
        Dim categorytext As String = ""
        Dim y As String

        cmd1 = oledbConn.CreateCommand
        principleArray.Clear()
        scoreArray.Clear()
        rankArray.Clear()
        weightArray.Clear()
        Dim sql As String
        Dim flag = True
        Dim v, sum, scr, i, j, k, x As Integer
        Dim string1 As New StringBuilder
        Dim categoryArray As New ArrayList


        ' Each selected item is read as a string, then looked up, scored and merged in turn.
        For Each str_v As String In lstImproving.SelectedItems
            oledbConn.Open()
            sql = "SELECT" & " " & "AveragedList FROM" & " " & tableName & " " & "WHERE ParameterDesc" & language & "=?"
            cmd1.CommandText = sql
            cmd1.Parameters.Clear()
            cmd1.Parameters.AddWithValue("?", str_v)
            da1.SelectCommand = cmd1
            ' Cleared so Fill replaces the previous parameter's row instead of appending after it,
            ' which would leave Rows(0) on the first parameter.
            ds1.Clear()
            da1.Fill(ds1)
            y = ds1.Tables(0).Rows(0).Item("AveragedList")
            oledbConn.Close()

            v = 0

            ' Position scores as in check_syntax2w: 40, 35, 30, 25, 20, 15, then 10.
            For Each words As String In (Replace(y, " ", "")).Split(",")
                If v = 0 Then
                    scr = 40
                ElseIf v = 1 Then
                    scr = 35
                ElseIf v = 2 Then
                    scr = 30
                ElseIf v = 3 Then
                    scr = 25
                ElseIf v = 4 Then
                    scr = 20
                ElseIf v = 5 Then
                    scr = 15
                Else
                    scr = 10
                End If

                ' The first selected parameter's list is appended whole, with its scores and
                ' weights.
                If flag = True Then

                    'adding the words to the arraylist
                    principleArray.Add(words)
                    rankArray.Add(scr)

                    'for setting the weightageArray
                    If weight_value_improving.Count > 0 Then

                        ' Parallel lookup in Weight_Factor_Improving and weight_value_improving; a
                        ' parameter without a matching factor gets 10.
                        For i = 0 To weight_value_improving.Count - 1
                            If Weight_Factor_Improving(i) = str_v Then
                                weightArray.Add(weight_value_improving(i))
                                Exit For
                            ElseIf i = weight_value_improving.Count - 1 Then
                                weightArray.Add(10)
                            End If
                        Next
                    Else
                        weightArray.Add(10)
                    End If

                Else

                    ' New principles from later lists are appended; existing ones accumulate score
                    ' and weight at their index.
                    If Not (principleArray.Contains(words)) Then
                        'adding the words to the arraylist
                        principleArray.Add(words)
                        rankArray.Add(scr)
                        'setting the weightage array
                        If weight_value_improving.Count > 0 Then
                            For j = 0 To weight_value_improving.Count - 1
                                If Weight_Factor_Improving(j) = str_v Then
                                    weightArray.Add(weight_value_improving(j))
                                    Exit For
                                ElseIf j = weight_value_improving.Count - 1 Then
                                    weightArray.Add(10)
                                End If
                            Next
                        Else
                            weightArray.Add(10)
                        End If
                    Else

                        'sum up and put the ranks into the array
                        For k = 0 To principleArray.Count - 1
                            If principleArray.Item(k) = words Then
                                rankArray(k) = rankArray(k) + scr
                                'setting the weightage array
                                If weight_value_improving.Count > 0 Then


                                    For x = 0 To weight_value_improving.Count - 1
                                        If Weight_Factor_Improving(x) = str_v Then
                                            weightArray(k) = weightArray(k) + weight_value_improving(x)
                                            Exit For
                                        ElseIf x = weight_value_improving.Count - 1 Then
                                            weightArray(k) = weightArray(k) + 10
                                        End If
                                    Next

                                    Exit For
                                Else
                                    weightArray(k) = weightArray(k) + 10
                                End If
                            End If
                        Next

                    End If

                End If
                v = v + 1
            Next
            ' Runs once per selected parameter, only when the menu item is checked, after this
            ' parameter's list is merged and before flag is cleared.
            If MnuItemSpecialPrinciples.Checked = True Then
                Call addSpecialPrinciples(str_v)
            End If
            flag = False

            ' Categories use a fresh command each pass, so no parameter clearing is needed. They
            ' are merged into categoryArray without duplicates, in the order first seen.
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet

            cmd = oledbConn.CreateCommand
            oledbConn.Open()
            sql = "SELECT" & " " & "category FROM" & " " & tableName & " " & "WHERE ParameterDesc" & language & "=?"
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("?", str_v)
            da.SelectCommand = cmd
            ds.Clear()
            da.Fill(ds)
            oledbConn.Close()
            categorytext = ds.Tables(0).Rows(0).Item("category")

            For Each variables3 As String In (Replace(categorytext, " ", "")).Split(",")
                If Not categoryArray.Contains(variables3.ToString) Then
                    categoryArray.Add(variables3.ToString)
                End If
            Next

        Next


        For Each str As String In categoryArray
            string1.Append(str)
            string1.Append(",")
        Next

        lblAlwaysHeader.Visible = True
        lblAlways.Visible = True
        ' Drops the trailing comma. This needs at least one category, since an empty builder has
        ' no character to remove.
        string1.Remove(string1.Length - 1, 1)
        lblAlways.Text = string1.ToString()

        'additional functionality added to re-order

        sum = 0
        j = 0

        ' Score as in check_syntax2w: position sum × CInt(Log10(weight + 1)). A single first-place
        ' entry with the default weight 10 scores 40 × 1 = 40.
        For Each [value] As String In principleArray
            Dim a = CDbl(weightArray(sum) + 1)
            Dim n = CInt(Log10(a))
            ranks = CInt(rankArray(sum) * n)
            scoreArray.Add(ranks)
            sum = sum + 1
        Next

        ' Same in-step descending sort, applied to scoreArray and principleArray. rankArray and
        ' weightArray are not reordered, so afterwards their indices no longer match
        ' principleArray.
        For i = 0 To scoreArray.Count - 1
            For j = i + 1 To scoreArray.Count - 1
                If scoreArray.Item(i) < scoreArray.Item(j) Then
                    Dim temp As Integer = scoreArray.Item(i)
                    scoreArray.Item(i) = scoreArray.Item(j)
                    Dim temp1 As String = principleArray.Item(i)
                    principleArray.Item(i) = principleArray.Item(j)

                    scoreArray.RemoveAt(j)
                    scoreArray.Insert(i + 1, temp)
                    principleArray.RemoveAt(j)
                    principleArray.Insert(i + 1, temp1)
                End If
            Next
        Next
        ' PrintValues and createShockwaves both receive principleArray in descending score order.
        lblSuggestedPrinciples.Text = PrintValues(principleArray)

        createShockwaves(principleArray)

    End Sub


End Class
