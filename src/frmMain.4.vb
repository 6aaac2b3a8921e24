Imports System.io
Imports Microsoft.Office.Interop
Imports System.Resources
Imports System.Management

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the ranked principle list for every pairing of a selected improving parameter with a
    ''' selected worsening parameter. Each pair's matrix cell gives an ordered principle list, and
    ''' each principle collects a position rank and a weight. The final score is the rank times the
    ''' rounded base-10 logarithm of the weight plus one. The shared lists principleArray,
    ''' rankArray, weightArray and scoreArray are parallel by index and are rebuilt from empty on
    ''' every call.
    ''' </summary>
    Private Sub check_syntax5()
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            Dim ds1 As New DataSet
            Dim ds2 As New DataSet
            cmd = oledbConn.CreateCommand
            Dim c As Integer
            ' q and w hold the improving and worsening weights; they stay at 10 when the matching
            ' weight list is empty.
            Dim q As Integer = 10
            Dim w As Integer = 10
            Dim key As String
            Dim MyKey As String
            Dim MyKey1 As String
            Dim k, p, o, l As Integer
            Dim [type] As String
            Dim sqlString1, sqlstring As String
            Dim principle_value As String
            Dim principle_improving, principle_stopping, principle As String
            Dim principle_rank As Integer
            principleArray.Clear()
            scoreArray.Clear()
            rankArray.Clear()
            weightArray.Clear()
            ' checkflag is True only while the first pair's cell is processed; those principles
            ' are appended directly, and later pairs merge into the existing entries.
            Dim checkflag As Boolean = True

            For Each MyKey In lstImproving.SelectedItems
                ' The connection is opened once per improving parameter and closed after all its
                ' worsening pairs, before addSpecialPrinciples runs.
                oledbConn.Open()
                ' Maps the selected description to its ParameterID; the language suffix chooses
                ' the description column, and the value goes in as an OLE DB positional parameter.
                ' If no row matches, Rows(0) throws and the Catch shows the message.
                sqlString = "SELECT ParameterID FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
                cmd.CommandText = sqlString
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", MyKey)
                da.SelectCommand = cmd
                ' Fill appends to a DataSet, so the reused set is cleared first to keep earlier
                ' rows from being read as Rows(0).
                ds.Clear()
                da.Fill(ds)
                principle_improving = CType(ds.Tables(0).Rows(0).Item("ParameterID"), String)
                For Each MyKey1 In lstStopping.SelectedItems
                    sqlString1 = "SELECT ParameterID FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
                    cmd.CommandText = sqlString1
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("?", MyKey1)
                    da.SelectCommand = cmd
                    ds1.Clear()
                    da.Fill(ds1)
                    principle_stopping = CType(ds1.Tables(0).Rows(0).Item("ParameterID"), String)
                    Select Case Industry
                        Case ""
                            [type] = ""
                        Case "-BM"
                            [type] = "BM"
                        Case "-IT"
                            [type] = "IT"
                    End Select
                    sqlstring = "SELECT Principle" & [type] & " FROM Matrix WHERE CellNo=?"
                    cmd.CommandText = sqlstring
                    cmd.Parameters.Clear()
                    ' The cell key joins the two IDs with a comma, so improving 9 and worsening 12
                    ' look up CellNo "9,12".
                    cmd.Parameters.AddWithValue("?", principle_improving & "," & principle_stopping)
                    da.SelectCommand = cmd
                    ds2.Clear()
                    da.Fill(ds2)
                    principle_value = CType(ds2.Tables(0).Rows(0).Item("Principle" & [type]), String)
                    p = 0
                    ' Spaces are removed before splitting on commas, so "1, 35, 10" yields "1",
                    ' "35" and "10" in cell order.
                    For Each principle In Replace(principle_value, " ", "").Split(",")
                        ' Earlier principles in a cell weigh more: position 0 scores 40, each next
                        ' position scores 5 less, and the seventh and later positions score 10.
                        If p = 0 Then
                            principle_rank = 40
                        ElseIf p = 1 Then
                            principle_rank = 35
                        ElseIf p = 2 Then
                            principle_rank = 30
                        ElseIf p = 3 Then
                            principle_rank = 25
                        ElseIf p = 4 Then
                            principle_rank = 20
                        ElseIf p = 5 Then
                            principle_rank = 15
                        Else
                            principle_rank = 10
                        End If
                        If checkflag = True Then
                            principleArray.Add(principle)
                            rankArray.Add(principle_rank)
                            ' Finds the improving description in Weight_Factor_Improving; the same
                            ' index in weight_value_improving holds its weight. If no entry
                            ' matches, the last pass sets the default of 10.
                            If weight_value_improving.Count > 0 Then
                                For i = 0 To weight_value_improving.Count - 1
                                    If Weight_Factor_Improving(i) = MyKey Then
                                        q = weight_value_improving(i)
                                        Exit For
                                    Else
                                        If i = weight_value_improving.Count - 1 Then
                                            q = 10
                                        End If
                                    End If
                                Next
                            End If
                            If weight_value_stopping.Count > 0 Then
                                For i = 0 To weight_value_stopping.Count - 1
                                    If Weight_Factor_Stopping(i) = MyKey1 Then
                                        w = weight_value_stopping(i)
                                        Exit For
                                    Else
                                        If i = weight_value_stopping.Count - 1 Then
                                            w = 10
                                        End If
                                    End If
                                Next
                            End If
                            ' The entry's weight is the sum of the improving and worsening
                            ' weights, which is 20 when neither is set.
                            weightArray.Add(q + w)

                        Else
                            ' A principle already listed from an earlier pair adds this pair's
                            ' position rank and weights to its entry, so principles that recur
                            ' across cells rise in the ranking.
                            For c = 0 To principleArray.Count - 1
                                If principleArray(c) = principle Then
                                    rankArray(c) = rankArray(c) + principle_rank
                                    If weight_value_improving.Count > 0 Then
                                        For i = 0 To weight_value_improving.Count - 1
                                            If Weight_Factor_Improving(i) = MyKey Then
                                                q = weight_value_improving(i)
                                                Exit For
                                            Else
                                                If i = weight_value_improving.Count - 1 Then
                                                    q = 10
                                                End If
                                            End If
                                        Next
                                    End If
                                    If weight_value_stopping.Count > 0 Then
                                        For i = 0 To weight_value_stopping.Count - 1
                                            If Weight_Factor_Stopping(i) = MyKey1 Then
                                                w = weight_value_stopping(i)
                                                Exit For
                                            Else
                                                If i = weight_value_stopping.Count - 1 Then
                                                    w = 10
                                                End If
                                            End If
                                        Next
                                    End If
                                    weightArray(c) = weightArray(c) + q + w
                                    Exit For
                                End If
                            Next c
                            ' A principle not seen before is appended with this pair's rank and
                            ' weight, which keeps the four lists aligned.
                            If principleArray.Contains(principle) = False Then
                                principleArray.Add(principle)
                                rankArray.Add(principle_rank)
                                If weight_value_improving.Count > 0 Then
                                    For i = 0 To weight_value_improving.Count - 1
                                        If Weight_Factor_Improving(i) = MyKey Then
                                            q = weight_value_improving(i)
                                            Exit For
                                        Else
                                            If i = weight_value_improving.Count - 1 Then
                                                q = 10
                                            End If
                                        End If
                                    Next
                                End If
                                If weight_value_stopping.Count > 0 Then
                                    For i = 0 To weight_value_stopping.Count - 1
                                        If Weight_Factor_Stopping(i) = MyKey1 Then
                                            w = weight_value_stopping(i)
                                            Exit For
                                        Else
                                            If i = weight_value_stopping.Count - 1 Then
                                                w = 10
                                            End If
                                        End If
                                    Next
                                End If
                                weightArray.Add(q + w)

                            End If
                        End If
                        ' p advances once per principle, so the next principle in the cell gets
                        ' the next lower rank.
                        p = p + 1
                    Next
                    checkflag = False
                Next MyKey1
                oledbConn.Close()

                If MnuItemSpecialPrinciples.Checked = True Then addSpecialPrinciples(MyKey)
            Next MyKey

            ' Converts totals to scores. p and l are Integers, so the logarithm is rounded: weight
            ' 20 gives Log10(21) = 1.32, which becomes 1, so a rank of 75 scores 75. Weight 40
            ' gives Log10(41) = 1.61, which becomes 2, so the same rank scores 150.
            k = 0
            c = 0
            For Each principle In principleArray
                p = Math.Log10(weightArray(k) + 1)
                l = rankArray(k) * p
                scoreArray.Add(l)
                k = k + 1
            Next
            ' Orders scoreArray descending and moves principleArray in step. When a later score is
            ' higher, it takes slot c, the later entry is removed, and the displaced entry is
            ' reinserted at c+1. Only these two lists are reordered; rankArray and weightArray
            ' keep their order from before the sort.
            For c = 0 To scoreArray.Count - 1
                For i = c + 1 To scoreArray.Count - 1
                    If scoreArray(c) < scoreArray(i) Then
                        o = scoreArray(c)
                        scoreArray(c) = scoreArray(i)
                        key = principleArray(c)
                        principleArray(c) = principleArray(i)
                        scoreArray.RemoveAt(i)
                        scoreArray.Insert(c + 1, o)
                        principleArray.RemoveAt(i)
                        principleArray.Insert(c + 1, key)
                    End If
                Next
            Next

            ' The label and createShockwaves both receive the principles in score order.
            lblSuggestedPrinciples.Text = PrintValues(principleArray)
            createShockwaves(principleArray)
        Catch ex As Exception
            ' Any database or lookup failure ends the run with its message in a dialog, and the
            ' label keeps its previous text.
            oledbConn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Ranks a selection in which a parameter stands on both sides. frmWeightParameter has already
    ''' filled principleArray, rankArray and weightArray for those parameters; the matrix cells of the
    ''' remaining improving x worsening pairs are merged in as check_syntax5 merges them, and the
    ''' principles are scored and sorted as the other check_syntax routines do.
    ''' </summary>
    Private Sub check_syntax4()
        Try
            scoreArray.Clear()
            For Each MyKey As String In lstImproving.SelectedItems
                For Each MyKey1 As String In lstStopping.SelectedItems
                    If MyKey <> MyKey1 Then
                        addMatrixCell(MyKey, MyKey1, principleArray, rankArray, weightArray, _
                            FindWeight(Weight_Factor_Improving, weight_value_improving, MyKey) + FindWeight(Weight_Factor_Stopping, weight_value_stopping, MyKey1))
                    End If
                Next
                If MnuItemSpecialPrinciples.Checked = True Then addSpecialPrinciples(MyKey)
            Next
            sortByScore(principleArray, rankArray, weightArray, scoreArray)
            lblSuggestedPrinciples.Text = PrintValues(principleArray)
            createShockwaves(principleArray)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' The wizard twin of check_syntax4, on the lists frmWeightParameterW has filled; returns the
    ''' principles best first, or Nothing after an error message.
    ''' </summary>
    Private Function check_syntax4w(ByVal xlist As ArrayList, ByVal ylist As ArrayList) As ArrayList
        Try
            _scoreArray.Clear()
            For Each x As String In xlist
                For Each y As String In ylist
                    If x <> y Then
                        addMatrixCell(x, y, _principleArray, _rankArray, _weightArray, _
                            FindWeight(_Weight_Factor_Improving, _weight_value_improving, x) + FindWeight(_Weight_Factor_Stopping, _weight_value_stopping, y))
                    End If
                Next
            Next
            sortByScore(_principleArray, _rankArray, _weightArray, _scoreArray)
            Return New ArrayList(_principleArray)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Function

    ''' <summary>
    ''' The wizard twin of Weight_Principle for lists that share no parameter: check_syntax5w ranks them.
    ''' </summary>
    Private Function Weight_Principlew(ByVal xlist As ArrayList, ByVal ylist As ArrayList) As ArrayList
        Return check_syntax5w(xlist, ylist)
    End Function

    ''' <summary>
    ''' The weight the user gave a parameter (factors and values are parallel lists), or 10.
    ''' </summary>
    Private Function FindWeight(ByVal factors As ArrayList, ByVal values As ArrayList, ByVal parameter As String) As Integer
        Dim i As Integer = factors.IndexOf(parameter)
        If i >= 0 AndAlso i < values.Count Then Return values(i)
        Return 10
    End Function

    ''' <summary>
    ''' Looks up the matrix cell "improving,worsening" of the current domain and merges its principles
    ''' into the parallel lists: 40 points for the first, 5 fewer for each next, 10 from the seventh on.
    ''' </summary>
    Private Sub addMatrixCell(ByVal improving As String, ByVal worsening As String, ByVal principles As ArrayList, ByVal ranks As ArrayList, ByVal weights As ArrayList, ByVal weight As Integer)
        Dim cmd As OleDb.OleDbCommand = oledbConn.CreateCommand
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim ds As New DataSet
        Dim cell As String = ""
        oledbConn.Open()
        Try
            For Each parameter As String In New String() {improving, worsening}
                cmd.CommandText = "SELECT ParameterID FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", parameter)
                ds.Clear()
                da.Fill(ds)
                cell &= If(cell = "", "", ",") & CType(ds.Tables(0).Rows(0).Item("ParameterID"), String)
            Next
            Dim column As String = "Principle" & Replace(Industry, "-", "")
            cmd.CommandText = "SELECT " & column & " FROM Matrix WHERE CellNo=?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("?", cell)
            Dim cells As New DataSet
            da.Fill(cells)
            Dim p As Integer = 0
            For Each principle As String In Replace(CType(cells.Tables(0).Rows(0).Item(column), String), " ", "").Split(",")
                Dim rank As Integer = Math.Max(40 - 5 * p, 10)
                Dim c As Integer = principles.IndexOf(principle)
                If c < 0 Then
                    principles.Add(principle)
                    ranks.Add(rank)
                    weights.Add(weight)
                Else
                    ranks(c) += rank
                    weights(c) += weight
                End If
                p += 1
            Next
        Finally
            oledbConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Scores each principle as rank x rounded log10(weight + 1) and orders the principles and scores
    ''' by score, highest first; equal scores keep their order.
    ''' </summary>
    Private Sub sortByScore(ByVal principles As ArrayList, ByVal ranks As ArrayList, ByVal weights As ArrayList, ByVal scores As ArrayList)
        scores.Clear()
        For k As Integer = 0 To principles.Count - 1
            Dim log_of_Ni As Integer = Math.Log10(weights(k) + 1)
            scores.Add(CInt(ranks(k)) * log_of_Ni)
        Next
        Dim order As List(Of Integer) = Enumerable.Range(0, principles.Count).OrderByDescending(Function(k) CInt(scores(k))).ToList()
        Dim sortedPrinciples As New ArrayList
        Dim sortedScores As New ArrayList
        For Each k As Integer In order
            sortedPrinciples.Add(principles(k))
            sortedScores.Add(scores(k))
        Next
        principles.Clear() : principles.AddRange(sortedPrinciples)
        scores.Clear() : scores.AddRange(sortedScores)
    End Sub

End Class
