Imports System.Data.OleDb
Imports System.Text
Imports Microsoft.Office.Interop


Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

 
  ''' <summary>
  ''' Joins the items with ", " and then trims the final separator. An empty list yields an empty
  ''' string. Any failure is shown in a message box, and the text built so far is still returned.
  ''' </summary>
  Private Function PrintValues(ByVal myArr As ArrayList) As String
    Dim mStr As New Text.StringBuilder
    Try
      If myArr.Count > 0 Then
        For Each var As String In myArr
          mStr.Append(var)
          mStr.Append(", ")
        Next
        mStr.Remove(mStr.Length - 2, 2)
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
    End Try
    Return mStr.ToString
  End Function

  ''' <summary>
  ''' Builds the same joined and trimmed text as PrintValues.
  ''' </summary>
  Private Function PrintValuesWiz(ByVal myArr As ArrayList) As String
    Dim mStr As New Text.StringBuilder
    Try
      If myArr.Count > 0 Then
        For Each var As String In myArr
          mStr.Append(var)
          mStr.Append(", ")
        Next
        mStr.Remove(mStr.Length - 2, 2)
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
    End Try
    Return mStr.ToString
  End Function

  ''' <summary>
  ''' Chooses the ordering by profile: technical, business/management, or the third list whenever
  ''' neither of those two radio buttons is checked. The integer literals become strings when
  ''' stored.
  ''' </summary>
  Private Sub Add_Value()
    If rdoTechnical.Checked = True Then
      Dim ArrString() As String = {35, 3, 13, 28, 2, 24, 1, 10, 17, 4, 19, 5, 25, 15, 14, 31, 7, 40, 12, 37, 32, 30, 26, 9, 18, 29, 6, 16, 39, 36, 34, 21, 23, 38, 27, 22, 8, 33, 11, 20}
      DefaultIPArray.AddRange(ArrString)
    ElseIf rdoBizMan.Checked = True Then
      Dim ArrString() As String = {35, 2, 25, 10, 13, 3, 1, 15, 5, 24, 6, 37, 28, 7, 29, 40, 19, 26, 17, 27, 4, 23, 11, 22, 30, 12, 32, 9, 31, 38, 16, 14, 39, 18, 20, 34, 33, 8, 21, 36}
      DefaultIPArray.AddRange(ArrString)
    Else
      Dim ArrString() As String = {10, 3, 24, 13, 2, 25, 35, 7, 1, 4, 37, 15, 28, 17, 19, 5, 32, 40, 6, 23, 26, 14, 9, 12, 34, 31, 11, 22, 29, 16, 39, 21, 27, 33, 20, 18, 30, 8, 36, 38}
      DefaultIPArray.AddRange(ArrString)
    End If
  End Sub

  ''' <summary>
  ''' Rebuilds the ranked suggestion from the parameters selected in lstStopping. While the
  ''' parameters are read, principleArray, rankArray and weightArray stay parallel by index. Each
  ''' principle's summed rank and weight then give its score, and the principles are sorted by
  ''' descending score before display. Any failure, such as a parameter with no matching row, jumps
  ''' to the message box and leaves the arrays partly filled.
  ''' </summary>
  Private Sub check_syntax2()
    Dim cmd_search As String
    Dim mclawGW As String
    Try
      Dim Category_temp As String = ""
      Dim cmd As New OleDbCommand
      Dim adp As New OleDbDataAdapter
      Dim ds As New DataSet
      Dim cmd_search_category As String
      Dim temp_syntax_weight As Boolean = True
      cmd = oledbConn.CreateCommand
      principleArray.Clear()
      scoreArray.Clear()
      rankArray.Clear()
      weightArray.Clear()

      Dim strAlwaysApp As New Text.StringBuilder
      Dim arrAlwaysApp As New ArrayList


      For Each str As String In lstStopping.SelectedItems
        oledbConn.Open()
        ' The table name and column suffix are concatenated into the text. The parameter value is
        ' bound to the "?" by position, because OleDb ignores parameter names.
        cmd_search = "SELECT AveragedList FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
        cmd.CommandText = cmd_search
        ' The command is reused for every selected parameter, so old values must be removed here;
        ' otherwise the first bound value would keep matching.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@ParameterDesc", str)
        adp.SelectCommand = cmd
        ds.Clear()
        adp.Fill(ds)
        ' Only the first matching row is read. No match throws and ends the method through the
        ' catch.
        mclawGW = ds.Tables(0).Rows(0).Item("AveragedList")
        oledbConn.Close()
        Dim n As Integer = 0

        '******************************calculate the ranks of the principle values according to the relevant parameter ratings*****************************
        Dim newStr As String = Replace(mclawGW, " ", "")
        For Each substr As String In newStr.Split(",")
          Dim var As Integer

          ' Rank falls with the principle's position in the comma list: 40, 35, 30, 25, 20 and 15
          ' for the first six, then 10 for each later one.
          Select Case n
            Case 0
              var = 40
            Case 1
              var = 35
            Case 2
              var = 30
            Case 3
              var = 25
            Case 4
              var = 20
            Case 5
              var = 15
            Case Else
              var = 10
          End Select
          '___Controls that populates principles array with IP's from Parameters selected in the stopping list box
          If temp_syntax_weight = True Then
            ' For the first selected parameter, every entry is appended, even a repeated one, with
            ' the weight looked up for that parameter.
            principleArray.Add(substr)
            rankArray.Add(var)
            ' Weight_Factor_Stopping and weight_value_stopping are read as parallel lists of
            ' parameter and weight. A parameter missing from them, or an empty list, gets weight
            ' 10.
            If weight_value_stopping.Count > 0 Then
              For i As Integer = 0 To weight_value_stopping.Count - 1
                If Weight_Factor_Stopping.Item(i) = str Then
                  weightArray.Add(weight_value_stopping.Item(i))
                  Exit For
                Else
                  If i = weight_value_stopping.Count - 1 Then weightArray.Add(10)
                End If
              Next
            Else
              weightArray.Add(10)
            End If
          Else
            ' For later parameters, a new principle is appended, while a principle already present
            ' has this rank and weight added to its totals.
            If principleArray.Contains(substr) = False Then
              principleArray.Add(substr)
              rankArray.Add(var)
              If weight_value_stopping.Count > 0 Then
                For i As Integer = 0 To weight_value_stopping.Count - 1
                  If Weight_Factor_Stopping.Item(i) = str Then
                    weightArray.Add(weight_value_stopping.Item(i))
                    Exit For
                  Else
                    If i = weight_value_stopping.Count - 1 Then weightArray.Add(10)
                  End If
                Next
              Else
                weightArray.Add(10)
              End If
            Else
              ' Only the first matching index is updated, so rank and weight stay aligned with
              ' principleArray. For example, a principle at position 0 for two default-weight
              ' parameters ends with rank 80 and weight 20.
              For i As Integer = 0 To principleArray.Count - 1 '***Fix to avoid principles getting duplicates***
                If principleArray.Item(i) = substr Then
                  rankArray.Item(i) += var
                  If weight_value_stopping.Count > 0 Then
                    For j As Integer = 0 To weight_value_stopping.Count - 1
                      If Weight_Factor_Stopping.Item(j) = str Then
                        weightArray.Item(i) += weight_value_stopping.Item(j)
                        Exit For
                      Else
                        If j = weight_value_stopping.Count - 1 Then weightArray.Item(i) += 10
                      End If
                    Next
                    Exit For
                  Else
                    weightArray.Item(i) += 10
                    Exit For
                  End If
                End If
              Next

            End If
          End If


          n += 1
        Next
        If MnuItemSpecialPrinciples.Checked = True Then addSpecialPrinciples(str)
        ' From here on, principles are merged rather than appended.
        temp_syntax_weight = False

        '*********************************calculate the current syntax category*********************************
        Dim cmd_category As New OleDbCommand
        Dim adp_category As New OleDbDataAdapter
        Dim ds_category As New DataSet




        ' A fresh command is created for each parameter, so its parameter collection starts empty.
        cmd_category = oledbConn.CreateCommand
        oledbConn.Open()
        cmd_search_category = "SELECT category FROM " & tableName & " WHERE ParameterDesc" & language & "=?"
        cmd_category.CommandText = cmd_search_category
        cmd_category.Parameters.AddWithValue("@ParameterDesc", str)
        adp_category.SelectCommand = cmd_category
        ds_category.Clear()
        adp_category.Fill(ds_category)
        oledbConn.Close()
        Category_temp = ds_category.Tables(0).Rows(0).Item("category")
        newStr = Replace(Category_temp, " ", "")

        For Each substr2 As String In newStr.Split(",")
          ' Each category is collected once, in the order first seen across all selected
          ' parameters.
          If arrAlwaysApp.Contains(substr2.ToString) = False Then arrAlwaysApp.Add(substr2.ToString)
        Next
      Next

      For Each s As String In arrAlwaysApp
        strAlwaysApp.Append(s)
        strAlwaysApp.Append(",")
      Next
      lblAlwaysHeader.Visible = True
      lblAlways.Visible = True
      ' Drops the trailing comma. With no parameters selected, the builder is empty and this call
      ' throws into the catch after the labels were already made visible.
      strAlwaysApp.Remove(strAlwaysApp.Length - 1, 1)
      lblAlways.Text = strAlwaysApp.ToString
      Dim x As Integer = 0
      Dim y As Integer = 0
      '********************Calculating Score (Weight(Parameter) X Rank(Principle)*************************
      For Each substrcalc As String In principleArray
        ' Assigning to Integer rounds the logarithm. Weights 10 and 20 give log10(11) ≈ 1.04 and
        ' log10(21) ≈ 1.32, both rounding to 1, while weight 31 or more gives at least 2. So a
        ' principle ranked 40 with weight 10 scores 40.
        Dim log_of_Ni As Integer = Math.Log10(weightArray.Item(x) + 1)
        Dim scale_score As Integer = rankArray.Item(x) * log_of_Ni
        scoreArray.Add(scale_score)
        x += 1
      Next
      '*********************bubble sort to sort principles with the higest score************************
      Dim temp As Integer
      Dim temp_text As String
      ' Each pass moves the largest remaining score to position i, and the displaced value is
      ' reinserted at i+1, so the others keep their relative order. Trace: 10, 40, 30 becomes 40,
      ' 10, 30 and then 40, 30, 10.
      For i As Integer = 0 To scoreArray.Count - 1
        For j As Integer = i + 1 To scoreArray.Count - 1
          If scoreArray.Item(i) < scoreArray.Item(j) Then
            temp = scoreArray.Item(i)
            scoreArray.Item(i) = scoreArray.Item(j)
            temp_text = principleArray.Item(i)
            principleArray.Item(i) = principleArray.Item(j)
            ' principleArray is moved in step with scoreArray. rankArray and weightArray are not
            ' reordered, so after the sort they no longer match principleArray by index.
            scoreArray.RemoveAt(j)
            scoreArray.Insert(i + 1, temp)
            principleArray.RemoveAt(j)
            principleArray.Insert(i + 1, temp_text)
          End If
        Next
      Next
      lblSuggestedPrinciples.Text = PrintValues(principleArray)
      createShockwaves(principleArray)
    Catch ex As Exception
      oledbConn.Close()
      MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
    End Try
  End Sub

#Region "Variables"
#End Region


End Class
