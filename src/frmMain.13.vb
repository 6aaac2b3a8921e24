Imports Matrix_V3.MatrixModule1
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Management
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes inventive principles for the wizard from five parameter lists. It asks
    ''' getPrincipleList for six pairings of those lists and keeps each pairing's comma-separated
    ''' result in a shared Wiz* field, which the MouseEnter handlers later show in LblWizStatus. All
    ''' principles from the six pairings are pooled and ranked by softPrinciple, so those returned
    ''' by more pairings come first, and the ranked list is passed to createShockwavesWiz to build
    ''' the animation buttons. The radio handlers set Industry and tableName before reloading the
    ''' wizard lists, and changeMatrix swaps the database file, so both must run before processing
    ''' for their choices to take effect.
    ''' </summary>
    Private Sub Button3_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Moves to the results tab and discards the previous contradiction and wizard animations
        ' before new ones are built.
        TabControlEX1.SelectedIndex = 1
        _contradiction.Clear()
        ClearShockwavesW()

        ' Blanks the shared pairing strings read by the hover handlers, so a hover during this run
        ' does not show an earlier run's pairing.
        WizIPc12a = ""
        WizIPc22a = ""
        WizIPc12c2 = ""
        WizIPa2a = ""
        WizIPs2c1 = ""
        WizIPs2c2 = ""
        WizOverallIP = ""

        ' These start as Nothing; VB string concatenation treats Nothing as empty, so the first
        ' principle appends without a leading separator.
        Dim SIPc12a, SIPc22a, SIPc12c2, SIPa2a, SIPs2c1, SIPs2c2, OverallIP As String


        Dim _Check As New ArrayList
        Dim c1 As New ArrayList
        Dim c2 As New ArrayList
        Dim s1 As New ArrayList
        Dim s2 As New ArrayList
        Dim s2t As New ArrayList
        Dim Cl1 As String
        Dim Cl2 As String
        Dim Sl1 As String
        Dim Sl2 As String
        Dim St2 As String
        ' Copies each list's selected item text into its own ArrayList; these become the parameter
        ' sets handed to getPrincipleList.
        For Each Cl1In In lstWiz1.SelectedItems
            Cl1 = Cl1In
            c1.Add(Cl1)
        Next

        For Each Cl2In In lstwiz2.SelectedItems
            Cl2 = Cl2In
            c2.Add(Cl2)
        Next
        For Each Sl1In In lstWiz3.SelectedItems
            Sl1 = Sl1In
            s1.Add(Sl1)
        Next

        For Each Sl2In In lstWiz4.SelectedItems
            Sl2 = Sl2In
            s2.Add(Sl2)
        Next

        For Each St2In In LstWiz5.SelectedItems
            St2 = St2In
            s2t.Add(St2)
        Next


        ' Pairing of list 1 with list 2. Every principle goes into the display string and also
        ' into the shared _Check pool, so a principle returned by several pairings appears in
        ' _Check several times and ranks higher later.
        For Each x As String In getPrincipleList(c1, c2)
            SIPc12a = SIPc12a & x & ", "
            _Check.Add(x)
        Next
        ' Drops the trailing ", ", e.g. "1, 35, " becomes "1, 35"; the trim is skipped when the
        ' pairing returned no principle.
        If SIPc12a <> "" Then SIPc12a = SIPc12a.Remove(SIPc12a.Length - 2, 2)
        WizIPc12a = SIPc12a

        ' Pairing of list 3 with list 4, shown when the pointer enters Wizc22a.
        For Each x As String In getPrincipleList(s1, s2)
            SIPc22a = SIPc22a & x & ", "
            _Check.Add(x)
        Next
        If SIPc22a <> "" Then SIPc22a = SIPc22a.Remove(SIPc22a.Length - 2, 2)
        WizIPc22a = SIPc22a
        ' Pairing of list 1 with list 3, shown when the pointer enters Wizc12c2.
        For Each x As String In getPrincipleList(c1, s1)
            SIPc12c2 = SIPc12c2 & x & ", "
            _Check.Add(x)
        Next
        If SIPc12c2 <> "" Then SIPc12c2 = SIPc12c2.Remove(SIPc12c2.Length - 2, 2)
        WizIPc12c2 = SIPc12c2
        ' Pairing of list 2 with list 4, shown when the pointer enters Wiza2a.
        For Each x As String In getPrincipleList(c2, s2)
            SIPa2a = SIPa2a & x & ", "
            _Check.Add(x)
        Next
        If SIPa2a <> "" Then SIPa2a = SIPa2a.Remove(SIPa2a.Length - 2, 2)
        WizIPa2a = SIPa2a


        ' List 5 is paired with list 1 here and with list 3 below; both results also feed the
        ' pool.
        For Each x As String In getPrincipleList(s2t, c1)
            SIPs2c1 = SIPs2c1 & x & ", "
            _Check.Add(x)
        Next
        If SIPs2c1 <> "" Then SIPs2c1 = SIPs2c1.Remove(SIPs2c1.Length - 2, 2)
        WizIPs2c1 = SIPs2c1

        For Each x As String In getPrincipleList(s2t, s1)
            SIPs2c2 = SIPs2c2 & x & ", "
            _Check.Add(x)
        Next

        If SIPs2c2 <> "" Then SIPs2c2 = SIPs2c2.Remove(SIPs2c2.Length - 2, 2)
        WizIPs2c2 = SIPs2c2

        ' Collapses duplicates and orders the pool by how many pairings returned each principle.
        _Check = softPrinciple(_Check)
        For Each c As String In _Check
            OverallIP = OverallIP & c & ","
        Next

        Label17.Visible = True
        LblWizStatus.Visible = True
        ' The formatted ranked list is kept in WizOverallIP and shown at once in the status label.
        WizOverallIP = PrintValuesWiz(_Check)
        LblWizStatus.Text = WizOverallIP
        ' Buttons are created in ranked order, so the most frequent principle gets number 1.
        createShockwavesWiz(_Check)
    End Sub



    ''' <summary>
    ''' Builds two animation buttons per principle, in IPArray order, from the shared principles
    ''' table.
    ''' </summary>
    Sub createShockwavesWiz(ByVal IPArray As ArrayList)
        ' Clears paramLanguage and the AssignNum counter before the language and category routines
        ' run. AssignNum's Count is then the running button number.
        paramLanguage = Nothing
        AssignNum.Clear()
        select_language1()
        Check_Category()
        Try
            If IPArray.Count > 0 Then
                ' Copy then Clear yields an empty table with the Principles schema. Importing rows
                ' by key in IPArray order keeps the ranking, because Rows.Find looks up the
                ' table's primary key and each string is converted to Integer by the loop
                ' variable.
                Dim ippDV As New DataTable
                ippDV = PrinciplesDS.Principles.Copy
                ippDV.Clear()
                For Each c As Integer In IPArray
                    ippDV.ImportRow(PrinciplesDS.Principles.Rows.Find(c))
                Next
                ' An empty language falls back to the "en" help folder.
                Dim ddts As String = language
                If language = "" Then ddts = "en"
                For Each dr As DataRow In ippDV.Rows
                    Dim lDis As String
                    Dim lShow As String
                    Dim lDir As String
                    Dim PID As String = dr("PrincipleID").ToString()
                    ' One entry per principle, so the first principle is numbered 1, the second 2,
                    ' and so on.
                    AssignNum.Add("1")
                    ' The animation file is named by principle ID. The help page joins language
                    ' folder, ID and the Industry suffix, e.g. ID 13, "en", "-BM" gives
                    ' resource\html\en\13-BM.htm; with the technical domain the suffix is empty
                    ' and the page is 13.htm.
                    lDis = My.Application.Info.DirectoryPath & "\resource\swf\" & PID & ".swf"
                    lShow = PID & " - " & dr(PrincipleLanguage)
                    lDir = My.Application.Info.DirectoryPath & "\resource\html\" & ddts & "\" & PID & Industry & ".htm"
                    addnewshockbutton3(lDis, lShow, lDir, AssignNum.Count.ToString, PID)
                    ' The same three values are rebuilt for the second button set, which gets the
                    ' same number and ID.
                    lDis = My.Application.Info.DirectoryPath & "\resource\swf\" & PID & ".swf"
                    lShow = PID & " - " & dr(PrincipleLanguage)
                    lDir = My.Application.Info.DirectoryPath & "\resource\html\" & ddts & "\" & PID & Industry & ".htm"
                    addnewshockbutton2(lDis, lShow, lDir, AssignNum.Count.ToString, PID)
                Next
            End If
            FlushMemory()
        Catch ex As System.AccessViolationException
            MsgBox("Please click on the 'PROCESS' button again. Thank You", MsgBoxStyle.Information, "Matrix+")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Removes duplicates and ranks the strings by frequency, most frequent first. Each first
    ''' occurrence scores 10 and each repeat adds 10. Input 1,35,1,2,35,1 gives [1,35,2] with scores
    ''' [30,20,10]. There is no As clause, so the ArrayList is returned as Object and the caller
    ''' assigns it back late-bound.
    ''' </summary>
    Function softPrinciple(ByVal IPArraylist As ArrayList)
        Dim softArray As New ArrayList
        Dim arrayCount As New ArrayList
        Dim ii As Integer
        Dim flag As Boolean = False
        For Each item As String In IPArraylist

            ' A first occurrence is appended, so equal scores keep first-appearance order.
            If Not softArray.Contains(item) Then
                softArray.Add(item)
                arrayCount.Add(10)
                Continue For
            End If

            ii = 0
            flag = False

            ' Finds the index of the earlier copy. The outer loop only repeats the inner search,
            ' and the flag stops it after the first pass that finds a match.
            For Each item2 As String In softArray
                For iNT As Integer = 0 To softArray.Count - 1
                    If item = softArray.Item(iNT) Then
                        ii = iNT
                        flag = True
                        Exit For
                    End If
                Next
                If flag = True Then Exit For
            Next

            arrayCount(ii) = arrayCount(ii) + 10
        Next
        'Arrange the arraycount and softarray
        Dim tempCount As Integer
        Dim tempPrinciple As String
        ' For each position, any later entry with a higher score is moved into it, and the
        ' displaced entry is reinserted just after it, shifting the rest down. Scores [10,20,30]
        ' for a,b,c become [30,20,10] for c,b,a. With a strict < comparison, equal scores are
        ' never exchanged, and both lists are moved in step so each score stays with its
        ' principle.
        For value As Integer = 0 To arrayCount.Count - 1
            For kk As Integer = value + 1 To arrayCount.Count - 1
                If (arrayCount(value) < arrayCount(kk)) Then
                    tempCount = arrayCount(value)
                    arrayCount(value) = arrayCount(kk)
                    tempPrinciple = softArray(value)
                    softArray(value) = softArray(kk)
                    arrayCount.RemoveAt(kk)
                    arrayCount.Insert(value + 1, tempCount)
                    softArray.RemoveAt(kk)
                    softArray.Insert(value + 1, tempPrinciple)

                End If

            Next
        Next


        Return softArray
    End Function
    ''' <summary>
    ''' The two edition menu items act as a pair: checking one unchecks the other.
    ''' </summary>
    Private Sub M2010selection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2010selection.Click
        M2003selection.Checked = False
        M2010selection.Checked = True
        changeMatrix("2010")
    End Sub

    Private Sub M2003selection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2003selection.Click
        M2010selection.Checked = False
        M2003selection.Checked = True
        changeMatrix("2003")
    End Sub

    ''' <summary>
    ''' "2010" selects matrixPlusDotNetDB.mdb and any other value selects matrixPlusDotNetDB03.mdb.
    ''' The main lists are emptied first, and the new connection string is set before the reset and
    ''' list reloads below run.
    ''' </summary>
    Public Sub changeMatrix(ByVal matrixVersion As String)
        lstImproving.Items.Clear()
        lstStopping.Items.Clear()
        If matrixVersion = "2010" Then
            myMatrixConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db\matrixPlusDotNetDB.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Else
            myMatrixConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db\matrixPlusDotNetDB03.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        End If

        oledbConn.ConnectionString = myMatrixConnection
        MnuItemNew.PerformClick()


        loadImprovingList()
        loadWizardlist()


        ' Gives each of the two main lists an item height that shows exactly 17 rows. The free
        ' panel height under the header panel is rounded down to a multiple of 17 and divided by
        ' 17, e.g. 400 - 40 = 360, 360 - (360 Mod 17 = 3) = 357, 357 / 17 = 21.
        Dim listBox_Y = ((SplitContainer1.Panel1.Height) - (AlphaGradientPanel1.Height))
        Dim listBox_Y1 = ((SplitContainer1.Panel2.Height) - (AlphaGradientPanel3.Height))
        Dim listBox_H = listBox_Y - (listBox_Y Mod 17)
        Dim Height As Integer = (listBox_H) / 17

        lstImproving.ItemHeight = Height


        Dim listBox_H2 = listBox_Y1 - (listBox_Y1 Mod 17)
        Dim Height1 As Integer = (listBox_H2) / 17

        lstStopping.ItemHeight = Height1
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sr As System.IO.StreamReader

        sr = File.OpenText(My.Application.Info.DirectoryPath & "/resource/html/en/1.htm")
        sr.Close()

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mshtmlApp As New Object
        If webBrowserInformation.DocumentText <> "" Then
            mshtmlApp = webBrowserInformation.ActiveXInstance
            mshtmlApp.document.designmode = "On"

        End If

    End Sub

    ''' <summary>
    ''' TxtBoxWiz5 is an edit buffer for BtnWizBig5's caption. Clearing undoes both the list 5
    ''' selection and any unsaved text.
    ''' </summary>
    Private Sub BtnClr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClr5.Click
        LstWiz5.ClearSelected()
        TxtBoxWiz5.Text = BtnWizBig5.Text
    End Sub

    ''' <summary>
    ''' Commits the edited text as the big button's caption, then closes the wizard boxes.
    ''' </summary>
    Private Sub BtnWiz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWizOK5.Click
        BtnWizBig5.Text = TxtBoxWiz5.Text
        closeAllWizBox()
    End Sub

    ''' <summary>
    ''' Choosing a domain clears the selections in lists 1 to 4. It sets the Industry suffix used in
    ''' the help page path, with an empty suffix for the technical domain, and the parameter table
    ''' name, then reloads the wizard lists from that table.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWizTech.Click
        Try
            lstWiz1.ClearSelected()
            lstwiz2.ClearSelected()
            lstWiz3.ClearSelected()
            lstWiz4.ClearSelected()

            rdoWizTech.Checked = True
            Industry = ""
            tableName = "TechParameter"

            loadWizardlist()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    Private Sub rdoBizMan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBizMan.CheckedChanged
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWizBiz.CheckedChanged

    End Sub

    ''' <summary>
    ''' Business domain: pages get the "-BM" suffix and parameters come from BizManParameter.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWizBiz.Click
        Try
            lstWiz1.ClearSelected()
            lstwiz2.ClearSelected()
            lstWiz3.ClearSelected()
            lstWiz4.ClearSelected()

            rdoWizBiz.Checked = True
            Industry = "-BM"
            tableName = "BizManParameter"

            loadWizardlist()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub rdoIT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIT.CheckedChanged
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWizIT.CheckedChanged

    End Sub

    ''' <summary>
    ''' IT domain: pages get the "-IT" suffix and parameters come from InfoTechParameter.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWizIT.Click
        Try
            lstWiz1.ClearSelected()
            lstwiz2.ClearSelected()
            lstWiz3.ClearSelected()
            lstWiz4.ClearSelected()

            rdoWizIT.Checked = True

            Industry = "-IT"
            tableName = "InfoTechParameter"

            loadWizardlist()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Shows which lists feed the list 2 and list 4 pairing. Label8 and Label14 carry the selected
    ''' items joined by " and ", and Label9 or Label11 replaces a side that has nothing selected;
    ''' the status label then shows that pairing's stored principles.
    ''' </summary>
    Private Sub a2a_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wiza2a.MouseEnter
        Label17.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label14.Visible = True
        Label11.Visible = True
        If lstwiz2.SelectedIndices.Count > 0 Then
            Label8.Visible = True
            Label9.Visible = False
            Dim sb2 As New StringBuilder
            For Each C As String In lstwiz2.SelectedItems()
                sb2.Append(C)
                sb2.Append(" and ")
            Next
            ' Cuts the final five-character " and ", e.g. "Speed and Weight and " becomes "Speed
            ' and Weight". This branch only runs when at least one item is selected, so there is
            ' always a suffix to cut.
            sb2.Remove(sb2.Length - 5, 5)
            Label8.Text = sb2.ToString
        Else
            Label9.Visible = True
            Label8.Text = ""
            Label8.Visible = False
        End If

        If lstWiz4.SelectedIndices.Count > 0 Then
            Label14.Visible = True
            Label11.Visible = False
            Dim sb As New StringBuilder
            For Each C As String In lstWiz4.SelectedItems()
                sb.Append(C)
                sb.Append(" and ")
            Next
            sb.Remove(sb.Length - 5, 5)
            Label14.Text = sb.ToString
        Else
            Label11.Visible = True
            Label14.Text = ""
            Label14.Visible = False
        End If

        LblWizStatus.Text = WizIPa2a
    End Sub

    ''' <summary>
    ''' Same layout for the list 1 and list 2 pairing: list 1 on the Label8 side, list 2 on the
    ''' Label14 side.
    ''' </summary>
    Private Sub Wizc12a_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wizc12a.MouseEnter
        Label17.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label14.Visible = True
        Label11.Visible = True
        If lstWiz1.SelectedIndices.Count > 0 Then
            Label8.Visible = True
            Label9.Visible = False
            Dim sb2 As New StringBuilder
            For Each C As String In lstWiz1.SelectedItems()
                sb2.Append(C)
                sb2.Append(" and ")
            Next
            sb2.Remove(sb2.Length - 5, 5)
            Label8.Text = sb2.ToString
        Else
            Label9.Visible = True
            Label8.Text = ""
            Label8.Visible = False
        End If

        If lstwiz2.SelectedIndices.Count > 0 Then
            Label14.Visible = True
            Label11.Visible = False
            Dim sb As New StringBuilder
            For Each C As String In lstwiz2.SelectedItems()
                sb.Append(C)
                sb.Append(" and ")
            Next
            sb.Remove(sb.Length - 5, 5)
            Label14.Text = sb.ToString
        Else
            Label11.Visible = True
            Label14.Text = ""
            Label14.Visible = False
        End If
        LblWizStatus.Text = WizIPc12a
    End Sub

    ''' <summary>
    ''' Same layout for the list 3 and list 4 pairing.
    ''' </summary>
    Private Sub Wizc22a_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wizc22a.MouseEnter
        Label17.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label14.Visible = True
        Label11.Visible = True
        If lstWiz3.SelectedIndices.Count > 0 Then
            Label8.Visible = True
            Label9.Visible = False
            Dim sb2 As New StringBuilder
            For Each C As String In lstWiz3.SelectedItems()
                sb2.Append(C)
                sb2.Append(" and ")
            Next
            sb2.Remove(sb2.Length - 5, 5)
            Label8.Text = sb2.ToString
        Else
            Label9.Visible = True
            Label8.Text = ""
            Label8.Visible = False
        End If

        If lstWiz4.SelectedIndices.Count > 0 Then
            Label14.Visible = True
            Label11.Visible = False
            Dim sb As New StringBuilder
            For Each C As String In lstWiz4.SelectedItems()
                sb.Append(C)
                sb.Append(" and ")
            Next
            sb.Remove(sb.Length - 5, 5)
            Label14.Text = sb.ToString
        Else
            Label11.Visible = True
            Label14.Text = ""
            Label14.Visible = False
        End If

        LblWizStatus.Text = WizIPc22a
    End Sub

    ''' <summary>
    ''' Same layout for the list 1 and list 3 pairing, ending with that pairing's stored principles.
    ''' </summary>
    Private Sub Wizc12c2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wizc12c2.MouseEnter
        Label17.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label14.Visible = True
        Label11.Visible = True
        If lstWiz1.SelectedIndices.Count > 0 Then
            Label8.Visible = True
            Label9.Visible = False
            Dim sb2 As New StringBuilder
            For Each C As String In lstWiz1.SelectedItems()
                sb2.Append(C)
                sb2.Append(" and ")
            Next
            sb2.Remove(sb2.Length - 5, 5)
            Label8.Text = sb2.ToString
        Else
            Label9.Visible = True
            Label8.Text = ""
            Label8.Visible = False
        End If

        If lstWiz3.SelectedIndices.Count > 0 Then
            Label14.Visible = True
            Label11.Visible = False
            Dim sb As New StringBuilder
            For Each C As String In lstWiz3.SelectedItems()
                sb.Append(C)
                sb.Append(" and ")
            Next
            sb.Remove(sb.Length - 5, 5)
            Label14.Text = sb.ToString
        Else
            Label11.Visible = True
            Label14.Text = ""
            Label14.Visible = False
        End If
        LblWizStatus.Text = WizIPc12c2
    End Sub

End Class
