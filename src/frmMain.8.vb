#Region " Imports "

Imports System.Data.OleDb

#End Region


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Class Variables"

#End Region

#Region " Controls "

#End Region


#Region "Subroutine - set up form for Technical / IT Parameter search"

    Private Sub rdoTechnical_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTechnical.Click
        Try
            ' Taking away Height Mod 17 before dividing gives the whole-number quotient, so about
            ' 17 rows fill the list. For example, a height of 350 gives 350 Mod 17 = 10 and (350 -
            ' 10) / 17 = 20 pixels per item.
            lstImproving.ItemHeight = (lstImproving.Height - (lstImproving.Height Mod 17)) / 17
            lstStopping.ItemHeight = (lstStopping.Height - (lstStopping.Height Mod 17)) / 17
            rdoTechnical.Checked = True
            Industry = ""
            ' tableName is the shared table name that every query in this class concatenates, so
            ' it must be set before the lists are loaded.
            tableName = "TechParameter"
            ' The lists are loaded once here and MnuItemNew_Click runs next. The item heights are
            ' then worked out again and the lists reloaded, so a fresh numeric load always follows
            ' whatever state MnuItemNew_Click leaves.
            Call SortParametersNumericallyToolStripMenuItem_Click(sender, e)
            Call MnuItemNew_Click(sender, e)
            lstImproving.ItemHeight = (lstImproving.Height - (lstImproving.Height Mod 17)) / 17
            lstStopping.ItemHeight = (lstStopping.Height - (lstStopping.Height Mod 17)) / 17
            Call SortParametersNumericallyToolStripMenuItem_Click(sender, e)
            txtBoxDesc.Visible = False
        Catch exp As Exception
            ' Errors are only reported in a message box and are not rethrown, so the form stays
            ' open with whatever partial state was reached.
            MsgBox(exp.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

#End Region


#Region "Subroutine - populate both the ListBoxes with Technical Parameters"

    Public Sub PopulateBothLists(ByVal dtData As DataTable)

    End Sub

#End Region


#Region "Subroutine - list the parameters sorted by their ID"

    ''' <summary>
    ''' Reloads both lists from tableName in ParameterID order, then picks a font and column width
    ''' for the current Industry. The same text goes into both lists, so an index in one list names
    ''' the same parameter in the other.
    ''' </summary>
    Private Sub SortParametersNumericallyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuItemSortNumerically.Click
        Dim columnWidth As Integer
        Dim dataReader As OleDbDataReader
        Dim strCmd As String
        Dim dbCommand As OleDbCommand
        Try
            MnuItemSortNumerically.Checked = True
            MnuItemSortAlphabetically.Checked = False
            ' Sorted is turned off so that each ListBox keeps the ParameterID order from the query
            ' and does not re-sort the items by text.
            lstImproving.Sorted = False
            lstStopping.Sorted = False
            lstImproving.Items.Clear()
            lstStopping.Items.Clear()
            ' oledbConn is the shared connection, and each routine opens it before its query and
            ' closes it after. It has to be closed at this point, because other routines call Open
            ' on it again.
            oledbConn.Open()
            ' The column name is built by appending language, so a language of "CHI" reads
            ' parameterDescCHI and any other value reads the column with that suffix.
            strCmd = "SELECT parameterDesc" & language & " FROM " & tableName & " ORDER BY ParameterID"
            dbCommand = New OleDbCommand(strCmd, oledbConn)
            dataReader = dbCommand.ExecuteReader()
            Do While (dataReader.Read())
                lstImproving.Items.Add(dataReader.GetString(0))
                lstStopping.Items.Add(dataReader.GetString(0))
            Loop
            oledbConn.Close()

            Select Case Industry
                Case ""
                    ' The font has to be set before StringCollectionMaxWidth runs, because that
                    ' function measures text with lstImproving.Font.
                    lstImproving.Font = New Font("Arial", 8.0F)
                    lstStopping.Font = New Font("Arial", 8.0F)
                    ' The list is laid out as three columns. If the widest text reaches a third of
                    ' the width minus 5, the columns are as wide as that text; otherwise they are
                    ' width/3 - 3. For a width of 600 the threshold is 195, so a widest text of
                    ' 210 gives 210 and one of 150 gives 197.
                    If StringCollectionMaxWidth(lstImproving.Items) >= lstImproving.Size.Width / 3 - 5 Then
                        columnWidth = StringCollectionMaxWidth(lstImproving.Items)
                    Else
                        columnWidth = CInt(lstImproving.Size.Width / 3 - 3)
                    End If
                ' Business and IT layouts use two columns of width/2 - 3, so a list 600 wide gets
                ' columns of 297.
                Case "-BM"
                    If Me.Size.Width = 800 Then
                        lstImproving.Font = New Font("Arial", 7.75F)
                        lstStopping.Font = New Font("Arial", 7.75F)
                        columnWidth = CInt(lstImproving.Size.Width / 2 - 3)
                    Else
                        lstImproving.Font = New Font("Arial", 7.75F)
                        lstStopping.Font = New Font("Arial", 7.75F)
                        columnWidth = CInt(lstImproving.Size.Width / 2 - 3)
                    End If
                Case "-IT"
                    ' With IT, a form exactly 800 wide gets Arial 7.75 and any other width gets
                    ' Verdana 9. The column width is the same in both branches.
                    If Me.Size.Width = 800 Then
                        lstImproving.Font = New Font("Arial", 7.75F)
                        lstStopping.Font = New Font("Arial", 7.75F)
                        columnWidth = CInt(lstImproving.Size.Width / 2 - 3)
                    Else
                        lstImproving.Font = New Font("verdana", 9.0F)
                        lstStopping.Font = New Font("Verdana", 9.0F)
                        columnWidth = CInt(lstImproving.Size.Width / 2 - 3)
                    End If
            End Select

            ' For any Industry value outside the three cases, columnWidth keeps its default of 0
            ' and the fonts are left as they were.
            lstImproving.ColumnWidth = columnWidth
            lstStopping.ColumnWidth = columnWidth
        Catch exp As Exception
            If oledbConn.State = ConnectionState.Open Then oledbConn.Close()
            MsgBox(exp.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

#End Region


#Region "Function - widest text of the items in a ListBox"

    ''' <summary>
    ''' Returns the widest rendered width, in pixels, of the items in the collection, always
    ''' measured with lstImproving's font. An empty collection gives 0, and after an error the
    ''' function returns the Integer default of 0 once the message box has shown.
    ''' </summary>
    Private Function StringCollectionMaxWidth(ByVal strCollection As ListBox.ObjectCollection) As Integer
        Dim maxWidth As Integer
        Dim itemWidth As Integer
        Dim item As String
        Try
            maxWidth = 0
            itemWidth = 0
            For Each item In strCollection
                ' MeasureString returns a Single, and CInt rounds it to the nearest whole pixel,
                ' with halves going to the even number.
                Using g As Graphics = lstImproving.CreateGraphics()
                    itemWidth = CInt(g.MeasureString(item, lstImproving.Font).Width)
                End Using
                If itemWidth > maxWidth Then maxWidth = itemWidth
            Next
            Return maxWidth
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Function

#End Region


#Region "Function - rank the principles for the selected parameters"

    ''' <summary>
    ''' Ranks principles for the improving parameters in xlist. For each key it reads the comma list
    ''' AveragedList and gives points by position: 40, 35, 30, 25, 20, 15, then 10 from the seventh
    ''' place onward. It also adds a weight, which is the user weight for that key from
    ''' weight_value_improving matched through Weight_Factor_Improving, or 10 if there is none. The
    ''' final score is points × CInt(Log10(weight + 1)), and the principles are returned in
    ''' descending score order. A missing row throws and the exception reaches the caller.
    ''' </summary>
    Private Function check_syntax3w(ByVal xlist As ArrayList, ByVal ylist As ArrayList) As ArrayList

        Dim oCommand As OleDbCommand

        Dim strScore As String

        Dim intScore As Integer

        Dim adapter As OleDbDataAdapter

        Dim ds As DataSet

        Dim check As Boolean

        Dim key As String

        ' processlist, ranklist and weightlist are parallel lists: index i holds one principle,
        ' its summed position points and its summed weight.
        Dim processlist As New ArrayList
        Dim ranklist As New ArrayList
        Dim weightlist As New ArrayList
        Dim categorylist As New ArrayList
        Dim semicolon As String
        Dim scorelist As New ArrayList

        Dim resultString As String
        Dim intValue As Integer
        Dim str8 As String

        resultString = ""
        oCommand = New OleDbCommand
        adapter = New OleDbDataAdapter
        ds = New DataSet
        oCommand = oledbConn.CreateCommand
        processlist.Clear()
        ranklist.Clear()
        weightlist.Clear()
        scorelist.Clear()
        ' check is True only while the first key is processed, so that key's principles are added
        ' without looking for duplicates.
        check = True

        For Each key In xlist
            oledbConn.Open()
            ' The key is bound through a ? placeholder. OLE DB matches these placeholders by
            ' position, so the "@ParameterDesc" name plays no part in the match.
            Dim xstr1 As String = "SELECT AveragedList FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
            oCommand.CommandText = xstr1
            oCommand.Parameters.Clear()
            oCommand.Parameters.AddWithValue("@ParameterDesc", key)
            adapter.SelectCommand = oCommand
            ' ds is reused for every key. Clearing it removes the earlier key's rows, so that
            ' Rows(0) is the row for the current key.
            ds.Clear()
            adapter.Fill(ds)
            strScore = ds.Tables(0).Rows(0).Item("AveragedList")
            oledbConn.Close()
            Dim d As Integer = 0
            Dim myStr As String, combinedstr As String
            Dim split3() As String
            Dim ch1() As Char
            ' Spaces are removed before splitting on commas, so "3, 15, 1" becomes "3", "15" and
            ' "1".
            combinedstr = Replace(strScore, " ", "")
            ReDim ch1(0)
            ch1(0) = ","
            split3 = combinedstr.Split(ch1)
            For Each myStr In split3
                ' d is the position in the list. With "3,15,1", principle 3 gets 40, principle 15
                ' gets 35 and principle 1 gets 30.
                Select Case d
                    Case 0
                        intScore = 40
                    Case 1
                        intScore = 35
                    Case 2
                        intScore = 30
                    Case 3
                        intScore = 25
                    Case 4
                        intScore = 20
                    Case 5
                        intScore = 15
                    Case Else
                        intScore = 10
                End Select
                If check = True Then
                    processlist.Add(myStr)
                    ranklist.Add(intScore)
                    ' The loop adds 10 only when the last entry has also failed to match, so each
                    ' new principle gets exactly one weight: the matching user weight or 10.
                    If weight_value_improving.Count > 0 Then
                        Dim i As Integer
                        For i = 0 To weight_value_improving.Count - 1
                            If Weight_Factor_Improving(i) = key Then
                                weightlist.Add(weight_value_improving(i))
                                Exit For
                            ElseIf i = weight_value_improving.Count - 1 Then
                                weightlist.Add(10)
                            End If
                        Next
                    Else
                        weightlist.Add(10)
                    End If
                Else
                    If processlist.Contains(myStr) = False Then
                        processlist.Add(myStr)
                        ranklist.Add(intScore)
                        If weight_value_improving.Count > 0 Then
                            Dim i As Integer
                            For i = 0 To weight_value_improving.Count - 1
                                If Weight_Factor_Improving(i) = key Then
                                    weightlist.Add(weight_value_improving(i))
                                    Exit For
                                ElseIf i = weight_value_improving.Count - 1 Then
                                    weightlist.Add(10)
                                End If
                            Next
                        Else
                            weightlist.Add(10)
                        End If
                    ElseIf processlist.Contains(myStr) = True Then
                        Dim i As Integer
                        For i = 0 To processlist.Count - 1
                            If processlist(i) = myStr Then
                                ranklist(i) = ranklist(i) + intScore
                                If weight_value_improving.Count > 0 Then
                                    Dim k As Integer
                                    For k = 0 To weight_value_improving.Count - 1
                                        If Weight_Factor_Improving(k) = key Then
                                            weightlist(i) = weightlist(i) + weight_value_improving(k)
                                            Exit For
                                        ElseIf k = weight_value_improving.Count - 1 Then
                                            weightlist(i) = weightlist(i) + 10
                                        End If
                                    Next
                                Else
                                    weightlist(i) = weightlist(i) + 10
                                End If
                                Exit For
                            End If
                        Next
                    End If
                End If
                d = d + 1
            Next
            ' From the second key onward, every principle is checked against processlist and
            ' merged when it is already there.
            check = False
            Dim oCommand1 As OleDbCommand
            Dim adapter1 As OleDbDataAdapter
            Dim ds1 As DataSet
            oCommand1 = New OleDbCommand
            adapter1 = New OleDbDataAdapter
            ds1 = New DataSet
            oCommand1 = oledbConn.CreateCommand
            oledbConn.Open()
            ' The category column of the same row is split in the same way. Each category goes
            ' into categorylist only once, however many keys list it.
            Dim xstr2 As String = "SELECT category FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
            oCommand1.CommandText = xstr2
            oCommand1.Parameters.AddWithValue("@ParameterDesc", key)
            adapter1.SelectCommand = oCommand1
            ds1.Clear()
            adapter1.Fill(ds1)
            oledbConn.Close()
            Dim str, str1, combinedstr1 As String
            Dim split4() As String
            Dim ch2() As Char
            str = ds1.Tables(0).Rows(0).Item("category")
            combinedstr1 = Replace(str, " ", "")
            ReDim ch2(0)
            ch2(0) = ","
            split4 = combinedstr1.Split(ch2)
            For Each str1 In split4
                If categorylist.Contains(str1.ToString) = False Then categorylist.Add(str1.ToString)
            Next

        Next
        ' resultString joins the categories, each followed by a comma, so A and B give "A,B,".
        For Each semicolon In categorylist
            resultString = resultString & semicolon & ","

        Next

        Dim m As Integer = 0
        Dim c As Integer = 0
        Dim j As Integer
        Dim rank As String
        Dim val As Integer
        For Each rank In processlist

            ' CInt rounds Log10(weight + 1), with halves going to the even number. Weights of 0 to
            ' 2 give 0, which zeroes the score. Weights of 3 to 30 give 1 (10 gives Log10 11 ≈
            ' 1.04, so 1), weights of 31 to 315 give 2, and weights of 316 and above give 3.
            val = CInt(Math.Log10(CDbl(weightlist(m) + 1)))
            ' For example, 75 points with a weight of 20 gives 75 × 1 = 75, and the same points
            ' with a weight of 99 gives 75 × 2 = 150.
            intValue = CInt(ranklist(m) * val)
            scorelist.Add(intValue)
            m = m + 1
        Next

        ' Whenever a later score is strictly greater, it moves into position c and the old value
        ' at c is reinserted at c + 1; processlist is changed in the same way. For [40,75,50], c =
        ' 0 gives [75,40,50] and c = 1 then gives [75,50,40].
        For c = 0 To CInt(scorelist.Count - 1)
            For j = (c + 1) To (scorelist.Count - 1)
                If scorelist(c) < scorelist(j) Then
                    intValue = (CInt(scorelist(c)))

                    scorelist(c) = scorelist(j)
                    str8 = processlist(c)
                    processlist(c) = processlist(j)
                    scorelist.RemoveAt(j)
                    scorelist.Insert((c + 1), intValue)
                    processlist.RemoveAt(j)
                    processlist.Insert((c + 1), str8)
                End If
            Next
        Next

        ' The list that comes back holds only the principle texts, now in descending score order.
        ' Scores, weights and categories are not returned.
        Return processlist
    End Function

#End Region

#Region "Subroutine to add in the special parameters into the search list for display"

    ''' <summary>
    ''' Merges the special principles of one improving parameter into the shared lists
    ''' principleArray, rankArray and weightArray, which are indexed in parallel. It does this only
    ''' for the Technical category, and only when improving parameters are selected. Each occurrence
    ''' adds 5 points.
    ''' </summary>
    Private Sub addSpecialPrinciples(ByVal parameterString As String)

        Dim oCmd0 As OleDbCommand = New OleDbCommand
        Dim oAdapter0 As OleDbDataAdapter = New OleDbDataAdapter
        Dim ds0 As DataSet = New DataSet
        Dim strCmd0 As String
        Dim parameterList As String
        Dim combinedList As String
        Dim splitList() As String
        Dim replacedList() As Char
        Dim param As String
        Dim counter As Integer
        Dim xCounter As Integer
        Dim yCounter As Integer
        '
        ' verify if the 'Technical' / 'IT' has been selected
        '

        Select Case Industry
            ' For Business and IT, the menu tick is removed and nothing is added.
            Case "-BM"
                MsgBox("Special Principles only available in Technical category")
                MnuItemSpecialPrinciples.Checked = False
            Case "-IT"
                MsgBox("Special Principles only available in Technical category")
                MnuItemSpecialPrinciples.Checked = False
            Case Else
                '
                ' if only the "Parameters that get worse" are selected at the moment, then the special principles are not valid
                '

                If lstImproving.SelectedItems.Count = 0 And lstStopping.SelectedItems.Count > 0 Then
                    MsgBox("Special Principles only available for 'Parameter You Want To Improve'")
                    MnuItemSpecialPrinciples.Checked = False
                Else

                    ' bonusScore is the default weight. It is 20 when both lists have selections,
                    ' so the parameter is being traded against a worsening one, and 10 otherwise.
                    Dim bonusScore As Integer = 0
                    '
                    ' analyse the statement that contains words with multiple steps
                    '
                    If lstImproving.SelectedItems.Count > 0 And lstStopping.SelectedItems.Count > 0 Then
                        bonusScore = 20
                    Else
                        bonusScore = 10
                    End If

                    parameterList = ""
                    strCmd0 = ""

                    oCmd0 = New OleDbCommand
                    oAdapter0 = New OleDbDataAdapter
                    ds0 = New DataSet
                    oCmd0 = oledbConn.CreateCommand

                    oledbConn.Open()
                    strCmd0 = "SELECT SpecialPrinciples FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
                    oCmd0.CommandText = strCmd0
                    oCmd0.Parameters.AddWithValue("@ParameterDesc", parameterString)
                    oAdapter0.SelectCommand = oCmd0
                    ds0.Clear()
                    oAdapter0.Fill(ds0)

                    ' A DBNull or empty SpecialPrinciples value leaves the shared lists untouched.
                    ' If no row matches parameterString, Rows(0) throws and no handler here
                    ' catches it.
                    If ds0.Tables(0).Rows(0).Item(0) Is System.DBNull.Value Then
                        parameterList = ""
                    Else
                        parameterList = ds0.Tables(0).Rows(0).Item("SpecialPrinciples")
                    End If

                    oledbConn.Close()

                    If parameterList <> "" Then
                        '
                        ' remove the space from the string from the database
                        '
                        combinedList = Replace(parameterList, " ", "")
                        ReDim replacedList(0)
                        replacedList(0) = ","
                        splitList = combinedList.Split(replacedList)
                        '
                        ' display these principles in the listbox
                        '
                        For Each param In splitList
                            '
                            ' check if the princple has already been insert into the list for display
                            '

                            If Not principleArray.Contains(param) Then

                                ' A new principle starts with 5 points. Its weight is the user
                                ' weight for parameterString, or bonusScore when there is no user
                                ' weight.
                                principleArray.Add(param)
                                rankArray.Add(5)

                                If weight_value_improving.Count > 0 Then
                                    For counter = 0 To weight_value_improving.Count - 1
                                        If Weight_Factor_Improving(counter) = parameterString Then
                                            weightArray.Add(weight_value_improving(counter))
                                            Exit For
                                        ElseIf counter = weight_value_improving.Count - 1 Then
                                            weightArray.Add(bonusScore)
                                        End If
                                    Next
                                Else
                                    weightArray.Add(bonusScore)
                                End If
                            Else
                                ' For a principle already listed, 5 points are added; an existing
                                ' 40 becomes 45. Here the weight lookup compares parameterString
                                ' with Weight_Factor_Improving, and adds bonusScore when nothing
                                ' matches.
                                For yCounter = 0 To principleArray.Count - 1
                                    If principleArray(yCounter) = param Then
                                        rankArray(yCounter) = rankArray(yCounter) + 5

                                        If weight_value_improving.Count > 0 Then
                                            For xCounter = 0 To weight_value_improving.Count - 1
                                                If Weight_Factor_Improving(xCounter) = parameterString Then
                                                    weightArray(yCounter) = weightArray(yCounter) + weight_value_improving(xCounter)
                                                    Exit For
                                                ElseIf xCounter = weight_value_improving.Count - 1 Then
                                                    weightArray(yCounter) = weightArray(yCounter) + bonusScore
                                                End If
                                            Next
                                        Else
                                            weightArray(yCounter) = weightArray(yCounter) + bonusScore
                                        End If
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                    End If
                End If
        End Select

    End Sub

#End Region

#Region " Subroutine - retrieve for search keyword"
    ''' <summary>
    ''' Runs the caller's query StrCmd and takes the first column of its first row as the
    ''' ParameterID Num. GetParam has to run before the connection is closed, because RetrieveParam
    ''' executes its query on oledbConn without opening it.
    ''' </summary>
    Private Sub SearchKeyWord(ByVal StrCmd As String, ByVal keywordTable As String)
        Dim oCommand As OleDbCommand
        Dim adapter As OleDbDataAdapter
        Dim ds As DataSet
        oCommand = New OleDbCommand
        adapter = New OleDbDataAdapter
        ds = New DataSet
        oCommand = oledbConn.CreateCommand
        ListBox3.Items.Clear()
        Try
            oledbConn.Open()
            oCommand.CommandText = StrCmd
            adapter.SelectCommand = oCommand
            ds.Clear()
            adapter.Fill(ds)
            ' If the query returns no rows, Rows(0) throws. The Catch then shows the message and
            ' closes the connection.
            Num = CInt(ds.Tables(0).Rows(0).Item(0))

            Call GetParam(keywordTable)
            oledbConn.Close()

            ' If ListBox3 is still empty, a single placeholder line is added: a Chinese message
            ' when language is "CHI", English otherwise.
            If ListBox3.Items.Count = 0 Then
                If language = "CHI" Then
                    ListBox3.Items.Add("没有成绩显示")
                Else
                    ListBox3.Items.Add("No keywords found")
                End If
            Else

            End If
        Catch exp As Exception
            If oledbConn.State = ConnectionState.Open Then oledbConn.Close()
            MsgBox(exp.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
#End Region

#Region " Subroutine - retrieve for search keyword parameter"
    ''' <summary>
    ''' Builds the lookup for ParameterID Num. "CHI" always reads ParameterDescCHI from Parameter.
    ''' Otherwise the BMdcKeywords table reads from BizManParameter, and any other table reads from
    ''' Parameter.
    ''' </summary>
    Private Sub GetParam(ByVal table As String)
        Dim strCmdParam As String
        Dim strCmdBMParam As String
        Dim found As ArrayList = Nothing
        Try
            Select Case language
                Case "CHI"
                    strCmdParam = "SELECT ParameterDescCHI FROM Parameter where ParameterID= " & Num
                    found = RetrieveParam(strCmdParam)
                Case Else
                    If table = "BMdcKeywords" Then
                        strCmdBMParam = "SELECT ParameterDesc FROM BizManParameter where ParameterID= " & Num
                        found = RetrieveParam(strCmdBMParam)
                    Else
                        strCmdParam = "SELECT ParameterDesc FROM Parameter where ParameterID= " & Num
                        found = RetrieveParam(strCmdParam)
                    End If
            End Select
            If found IsNot Nothing Then ListBox3.Items.AddRange(found.ToArray())

        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
#End Region

#Region " Function - retrieve search keyword parameter(Impro list)"
    ''' <summary>
    ''' Reads every row of ParamStr on the connection the caller has already opened. It collects
    ''' ParameterDescCHI when language is "CHI" and ParameterDesc otherwise, so the query has to
    ''' select that column. After an error it shows a message and returns Nothing.
    ''' </summary>
    Private Function RetrieveParam(ByVal ParamStr As String) As ArrayList
        ' Declare variable.
        Dim retrieveData As ArrayList
        Dim dbCommand As OleDbCommand
        Dim dataReader As OleDbDataReader
        Try
            ' retrieve n-th item from the Impo list.
            retrieveData = New ArrayList
            retrieveData.Clear()
            dbCommand = New OleDb.OleDbCommand(ParamStr, oledbConn)
            dataReader = dbCommand.ExecuteReader()
            If language = "CHI" Then
                Do While (dataReader.Read())
                    retrieveData.Add(dataReader("ParameterDescCHI"))
                Loop
            Else
                Do While (dataReader.Read())
                    retrieveData.Add(dataReader("ParameterDesc"))
                Loop
            End If

            Return retrieveData
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Information, "Matrix+")
            GoTo ExitHere
        End Try
ExitHere:
    End Function
#End Region

End Class
