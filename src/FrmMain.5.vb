Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Declare the principle dataset and language variable

    ''' <summary>
    ''' Returns the distinct principle IDs from every matrix cell pairing an xlist entry with a
    ''' ylist entry, sorted by descending score. xlist entries are matched against
    ''' Weight_Factor_Improving and ylist entries against Weight_Factor_Stopping. On any exception
    ''' it shows the message and returns Nothing.
    ''' </summary>
    Private Function check_syntax5w(ByVal xlist As ArrayList, ByVal ylist As ArrayList) As ArrayList
        Try
            Dim combined_principle As New ArrayList
            Dim check_principle As New ArrayList
            Dim check_rank As New ArrayList
            Dim compare_principle As New ArrayList

            Dim x, y, xPI As String
            Dim oledbcomm As New OleDbCommand
            Dim oledbAdapter As New OleDbDataAdapter
            Dim oledbdataset, oledbdataset2, oledbdataset3 As New DataSet

            ' A single command object serves all three queries, so its text and parameters are
            ' replaced before each Fill.
            oledbcomm = oledbConn.CreateCommand

            ' Default weight of 10 for each side; with no weight lists it stays 10, and otherwise
            ' each lookup either finds the parameter's weight or resets it to 10.
            Dim weight_improving As Integer = 10
            Dim weight_stopping As Integer = 10
            Dim rank_value As Integer
            Dim append_rank_principle As Integer
            Dim checker As Boolean

            'clear value
            combined_principle.Clear()
            check_principle.Clear()
            check_rank.Clear()
            compare_principle.Clear()

            ' True only for the very first cell, whose principles are appended without a duplicate
            ' search; it is set to False after that cell.
            checker = True

            For Each y In xlist
                'retrieve principle and rank value
                oledbConn.Open()
                ' The description column is chosen by appending the current language code to
                ' ParameterDesc. Row(0) requires a matching row; with none, an exception is thrown
                ' and caught at the end.
                Dim sql As String = "SELECT ParameterID FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
                oledbcomm.CommandText = sql
                oledbcomm.Parameters.Clear()
                oledbcomm.Parameters.AddWithValue("?", If(y, ""))
                oledbAdapter.SelectCommand = oledbcomm
                oledbdataset.Clear()
                oledbAdapter.Fill(oledbdataset)
                ' py is the improving parameter's ID, used as the first half of the matrix cell
                ' key.
                Dim py As String = oledbdataset.Tables(0).Rows(0).Item("ParameterID")

                For Each x In ylist
                    Dim sql3 As String = "SELECT ParameterID FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
                    oledbcomm.CommandText = sql3
                    oledbcomm.Parameters.Clear()
                    oledbcomm.Parameters.AddWithValue("?", If(x, ""))
                    oledbAdapter.SelectCommand = oledbcomm
                    oledbdataset3.Clear()
                    oledbAdapter.Fill(oledbdataset3)
                    Dim px As String = oledbdataset3.Tables(0).Rows(0).Item("ParameterID")

                    ' Maps Industry to a column suffix; any other Industry value leaves this
                    ' Nothing, and the query then reads the plain Principle column.
                    Dim appending_Industry As String
                    Select Case Industry
                        Case ""
                            appending_Industry = ""
                        Case "-BM"
                            appending_Industry = "BM"
                        Case "-IT"
                            appending_Industry = "IT"
                    End Select
                    ' The matrix key is "improving,stopping", for example py 3 and px 7 give
                    ' CellNo "3,7".
                    Dim sql2 As String = "SELECT Principle" & appending_Industry & " FROM Matrix WHERE CellNo=?"
                    oledbcomm.CommandText = sql2
                    oledbcomm.Parameters.Clear()
                    oledbcomm.Parameters.AddWithValue("?", py & "," & px)
                    oledbAdapter.SelectCommand = oledbcomm
                    oledbdataset2.Clear()
                    oledbAdapter.Fill(oledbdataset2)
                    Dim principle As String = oledbdataset2.Tables(0).Rows(0).Item("Principle" & appending_Industry)

                    'code 
                    Dim principles() As String
                    Dim principle_count As Integer = 0

                    ' Spaces are removed before splitting on commas, so "35, 10, 1" becomes
                    ' {"35","10","1"}.
                    principles = Replace(principle, " ", "").Split(",")

                    ' Position inside the cell sets the rank: the first principle scores 40, then
                    ' 35, 30, 25, 20, 15, and the seventh onward score 10 each.
                    For Each xPI In principles
                        Select Case principle_count
                            Case 0
                                rank_value = 40
                            Case 1
                                rank_value = 35
                            Case 2
                                rank_value = 30
                            Case 3
                                rank_value = 25
                            Case 4
                                rank_value = 20
                            Case 5
                                rank_value = 15
                            Case Else
                                rank_value = 10

                        End Select

                        ' In the first cell every principle is appended directly; the parallel
                        ' lists combined_principle, check_rank and check_principle keep the same
                        ' index per principle.
                        If checker = True Then
                            combined_principle.Add(xPI)
                            check_rank.Add(rank_value)
                            ' **************** FOR SYNTAX 3 ONLY ***************
                            If weight_value_improving.Count > 0 Then
                                ' Weight_Factor_Improving and weight_value_improving are parallel
                                ' lists. The index whose factor equals y supplies the weight, and
                                ' reaching the last index without a match falls back to 10.
                                For i = 0 To weight_value_improving.Count - 1
                                    If Weight_Factor_Improving(i) = y Then
                                        weight_improving = weight_value_improving(i)
                                        Exit For
                                    Else
                                        If i = weight_value_improving.Count - 1 Then
                                            weight_improving = 10
                                        End If
                                    End If
                                Next
                            End If

                            If weight_value_stopping.Count > 0 Then
                                For i = 0 To weight_value_stopping.Count - 1
                                    If Weight_Factor_Stopping(i) = x Then
                                        weight_stopping = weight_value_stopping(i)
                                        Exit For
                                    Else
                                        If i = weight_value_stopping.Count - 1 Then
                                            weight_stopping = 10
                                        End If
                                    End If
                                Next
                            End If
                            ' check_principle accumulates the improving plus stopping weight once
                            ' for every cell the principle appears in.
                            check_principle.Add(weight_improving + weight_stopping)

                        Else
                            ' For later cells, a principle that is already listed has this cell's
                            ' rank and weights added to its existing entry.
                            For i = 0 To combined_principle.Count - 1
                                If combined_principle(i) = xPI Then
                                    check_rank(i) = check_rank(i) + rank_value

                                    ' **************** FOR SYNTAX 3 ONLY ***************
                                    If weight_value_improving.Count > 0 Then
                                        For j = 0 To weight_value_improving.Count - 1
                                            If Weight_Factor_Improving(j) = y Then
                                                weight_improving = weight_value_improving(j)
                                                Exit For
                                            Else
                                                If j = weight_value_improving.Count - 1 Then
                                                    weight_improving = 10
                                                End If
                                            End If
                                        Next
                                    End If

                                    If weight_value_stopping.Count > 0 Then
                                        For j = 0 To weight_value_stopping.Count - 1
                                            If Weight_Factor_Stopping(j) = x Then
                                                weight_stopping = weight_value_stopping(j)
                                                Exit For
                                            Else
                                                If j = weight_value_stopping.Count - 1 Then
                                                    weight_stopping = 10
                                                End If
                                            End If
                                        Next
                                    End If
                                    check_principle(i) = check_principle(i) + weight_improving + weight_stopping
                                    Exit For
                                End If
                            Next
                            ' A principle not yet listed is appended with this cell's rank and
                            ' weights, keeping the three lists aligned.
                            If combined_principle.Contains(xPI) = False Then
                                combined_principle.Add(xPI)
                                check_rank.Add(rank_value)

                                ' **************** FOR SYNTAX 3 ONLY ***************
                                If weight_value_improving.Count > 0 Then
                                    For j = 0 To weight_value_improving.Count - 1
                                        If Weight_Factor_Improving(j) = y Then
                                            weight_improving = weight_value_improving(j)
                                            Exit For
                                        Else
                                            If j = weight_value_improving.Count - 1 Then
                                                weight_improving = 10
                                            End If
                                        End If
                                    Next
                                End If

                                If weight_value_stopping.Count > 0 Then
                                    For j = 0 To weight_value_stopping.Count - 1
                                        If Weight_Factor_Stopping(j) = x Then
                                            weight_stopping = weight_value_stopping(j)

                                            Exit For
                                        Else
                                            If j = weight_value_stopping.Count - 1 Then
                                                weight_stopping = 10
                                            End If
                                        End If
                                    Next
                                End If
                                check_principle.Add(weight_improving + weight_stopping)
                            End If

                        End If
                        principle_count = principle_count + 1
                    Next
                    ' After the first cell, every principle goes through the duplicate search.
                    checker = False
                Next
                oledbConn.Close()
            Next
            'edit code
            Dim count1 As Integer = 0

            ' Score = total rank × Log10(total weight + 1), with the log stored in an Integer and
            ' so rounded. Example: one appearance in first place with default weights gives 40 ×
            ' round(Log10 21 = 1.32) = 40, while two appearances in places 1 and 3 give 70 ×
            ' round(Log10 41 = 1.61) = 140.
            For Each combinedItem As String In combined_principle

                append_rank_principle = Math.Log10(check_principle(count1) + 1)
                rank_value = check_rank(count1) * append_rank_principle

                compare_principle.Add(rank_value)
                count1 = count1 + 1

            Next

            ' Descending sort that moves the larger later score to position i and reinserts the
            ' displaced value at i + 1. Example: [10,30,20] becomes [30,10,20] and then
            ' [30,20,10]. combined_principle receives the same moves, and equal scores keep their
            ' order.
            For i = 0 To compare_principle.Count - 1
                For J = i + 1 To compare_principle.Count - 1
                    If compare_principle(i) < compare_principle(J) Then
                        Dim temp_num1 As Integer = compare_principle(i)
                        compare_principle(i) = compare_principle(J)
                        Dim temp_num2 As String = combined_principle(i)
                        combined_principle(i) = combined_principle(J)

                        compare_principle.RemoveAt(J)
                        compare_principle.Insert(i + 1, temp_num1)

                        combined_principle.RemoveAt(J)
                        combined_principle.Insert(i + 1, temp_num2)
                    End If

                Next
            Next
            ' The IDs are still strings, in best-first order.
            Return combined_principle
        Catch ex As Exception
            If oledbConn.State <> ConnectionState.Closed Then
                oledbConn.Close()
            End If
            ' Execution falls out of the Function after this message, so callers receive Nothing.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Function

    ''' <summary>
    ''' Shows principleArray, rankArray and weightArray in three message boxes, each as a
    ''' comma-joined string with a trailing comma.
    ''' </summary>
    Sub checkArray()
        Dim principle_array As String
        For i As Integer = 0 To principleArray.Count - 1
            principle_array = principle_array + principleArray(i).ToString + ","
        Next
        MsgBox("principle:" + principle_array)
        Dim rank_array As String
        For i As Integer = 0 To rankArray.Count - 1
            rank_array = rank_array + rankArray(i).ToString + ","
        Next
        MsgBox("Rank:" + rank_array)
        Dim weight_array As String
        For i As Integer = 0 To weightArray.Count - 1
            weight_array = weight_array + weightArray(i).ToString + ","
        Next
        MsgBox("Weight:" + weight_array)
    End Sub
    ''' <summary>
    ''' Hides both parameter headers and their empty-list labels, then shows the no-selection label
    ''' before displaying the default principles.
    ''' </summary>
    Private Sub defaultPrinciples()
        lblImprovingHeader.Visible = False
        lblStoppingHeader.Visible = False
        lblNoImproving.Visible = False
        lblNoStopping.Visible = False
        lblNoSelection.Visible = True

        Try

            ' Add_Value runs before DefaultIPArray is read by PrintValues and createShockwaves.
            Call Add_Value()
            Me.lblSuggestedPrinciples.Text = PrintValues(DefaultIPArray)
            Call createShockwaves(DefaultIPArray)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the principle buttons for the IDs in IPArray, in the given order. The language
    ''' suffix and the name column are refreshed first, so the labels follow the current language
    ''' and category radio button.
    ''' </summary>
    Sub createShockwaves(ByVal IPArray As ArrayList)
        paramLanguage = Nothing
        AssignNum.Clear()

        Call select_language1()
        Call Check_Category()
        Try


            If IPArray.Count > 0 Then
                Dim tempPrinciplesDT As New DataTable
                Dim i As Integer
                ' Copy followed by Clear gives an empty table with the Principles schema and key,
                ' which is then filled in IPArray order, so the ranking order carries through to
                ' the buttons.
                tempPrinciplesDT = Me.PrinciplesDS.Principles.Copy
                tempPrinciplesDT.Clear()

                ' Each IPArray entry is converted to Integer and found by primary key in
                ' PrinciplesDS.Principles, so entries must be numeric.
                For Each i In IPArray
                    tempPrinciplesDT.ImportRow(Me.PrinciplesDS.Principles.Rows.Find(i))
                Next

                ' An empty language code maps to the "en" help folder.
                Dim language As String = Matrix_V3.MatrixModule1.language
                If Matrix_V3.MatrixModule1.language = "" Then
                    language = "en"
                End If

                For Each row As DataRow In tempPrinciplesDT.Rows


                    Dim PrincipleID As String
                    PrincipleID = row.Item("PrincipleID").ToString
                    ' The third row gets "3", because AssignNum.Count is read after the Add.
                    AssignNum.Add("1")
                    ' The movie path is resource\swf\<ID>.swf, and the help path is
                    ' resource\html\<language>\<ID><Industry>.htm under the program folder. For
                    ' example, ID 15 with Industry "-BM" in English gives
                    ' resource\html\en\15-BM.htm.
                    Call Me.addnewshockbutton(My.Application.Info.DirectoryPath & "\resource\swf\" & PrincipleID & ".swf", PrincipleID & " - " & row.Item(PrincipleLanguage), My.Application.Info.DirectoryPath & "\resource\html\" & language & "\" & PrincipleID & Industry & ".htm", AssignNum.Count.ToString, PrincipleID)
                    Call Me.addnewshockbutton2(My.Application.Info.DirectoryPath & "\resource\swf\" & PrincipleID & ".swf", PrincipleID & " - " & row.Item(PrincipleLanguage), My.Application.Info.DirectoryPath & "\resource\html\" & language & "\" & PrincipleID & Industry & ".htm", AssignNum.Count.ToString, PrincipleID)
                Next
            End If
            ' Runs only after all buttons are added, so the collection and working-set trim happen
            ' once per rebuild.
            Call FlushMemory()
        Catch AEx As AccessViolationException
            MsgBox("Please click on the 'PROCESS' button again. Thank You", MsgBoxStyle.Information, "Matrix+")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    ''' <summary>
    ''' Creates a shockbutton in flpShock; the control is added to the panel first, and its name,
    ''' movie, help file, position text and ID are set afterwards.
    ''' </summary>
    Public Sub addnewshockbutton(ByRef PrincipleMovie As String, ByRef Principlename As String, ByRef PrincipleFile As String, ByVal ID As String, ByVal principleID As String)
        Dim objOffering As New shockbutton
        Me.flpShock.Controls.Add(objOffering)
        objOffering.principleName = Principlename
        objOffering.shockwaveMovie = PrincipleMovie
        objOffering.helpFile = PrincipleFile
        objOffering.assignTxt = ID
        objOffering.principleID = principleID
    End Sub
    ''' <summary>
    ''' Same as addnewshockbutton but targets flpShock2.
    ''' </summary>
    Public Sub addnewshockbutton2(ByRef PrincipleMovie As String, ByRef Principlename As String, ByRef PrincipleFile As String, ByVal ID As String, ByVal principleID As String)
        Dim objOffering As New shockbutton
        Me.flpShock2.Controls.Add(objOffering)
        objOffering.principleName = Principlename
        objOffering.shockwaveMovie = PrincipleMovie
        objOffering.helpFile = PrincipleFile
        objOffering.assignTxt = ID
        objOffering.principleID = principleID
        objOffering = Nothing
    End Sub
    ''' <summary>
    ''' Same as addnewshockbutton but targets flpShock3.
    ''' </summary>
    Public Sub addnewshockbutton3(ByRef PrincipleMovie As String, ByRef Principlename As String, ByRef PrincipleFile As String, ByVal ID As String, ByVal principleID As String)
        Dim objOffering As New shockbutton
        Me.flpShock3.Controls.Add(objOffering)
        objOffering.principleName = Principlename
        objOffering.shockwaveMovie = PrincipleMovie
        objOffering.helpFile = PrincipleFile
        objOffering.assignTxt = ID
        objOffering.principleID = principleID
        objOffering = Nothing
    End Sub

    ''' <summary>
    ''' Forces a full garbage collection and waits for finalizers; then, on NT-based Windows, it
    ''' asks the OS to trim the process working set through SetProcessWorkingSetSize.
    ''' </summary>
    Public Shared Sub FlushMemory()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Dim pr As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            SetProcessWorkingSetSize(pr.Handle, -1, -1)
            pr.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Every listed code produces the same result: a prefix chosen by the category radio buttons
    ''' (Tech, BM, else IT) plus MatrixModule1.language. For example, Technical with "GER" gives
    ''' "PrincipleNameTechGER". A code outside the list leaves PrincipleLanguage unchanged.
    ''' </summary>
    Private Sub Check_Category()
        If rdoTechnical.Checked = True Then
            If language = "" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "JAP" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "GER" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "TUR" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "SPA" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "FR" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "MX" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            ElseIf language = "CHI" Then
                PrincipleLanguage = "PrincipleNameTech" + Matrix_V3.MatrixModule1.language
            End If
        ElseIf rdoBizMan.Checked = True Then
            If language = "" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "JAP" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "GER" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "TUR" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "SPA" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "FR" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "MX" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            ElseIf language = "CHI" Then
                PrincipleLanguage = "PrincipleNameBM" + Matrix_V3.MatrixModule1.language
            End If
        Else
            If language = "" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "JAP" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "GER" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "TUR" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "SPA" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "FR" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "MX" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            ElseIf language = "CHI" Then
                PrincipleLanguage = "PrincipleNameIT" + Matrix_V3.MatrixModule1.language
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps each language code to its paramLanguage suffix; "" and any unlisted code leave it
    ''' unchanged, which is Nothing after the reset in createShockwaves.
    ''' </summary>
    Private Sub select_language1()

        If language = "GER" Then
            paramLanguage = "_german"
        ElseIf language = "JAP" Then
            paramLanguage = "_Japan"
        ElseIf language = "CHI" Then
            paramLanguage = "chi"
        ElseIf language = "TUR" Then
            paramLanguage = "_turkish"
        ElseIf language = "SPA" Then
            paramLanguage = "_spa"
        ElseIf language = "FR" Then
            paramLanguage = "_fr"
        ElseIf language = "MX" Then
            paramLanguage = "_mx"
        End If

    End Sub

End Class
