Imports System.Data.OleDb

''' <summary>
''' The four wizard panels share one location (145,127) and size, so only visibility and z-order
''' decide which one the user sees: Panel2 is the intro, Panel3 shows the activation code, Panel4
''' takes the unlock code and serial, and Panel5 picks the language. The hardware values, cipher
''' settings and flags such as lock, language and LoadCheck are shared state read and written here
''' but declared outside this class.
''' </summary>
Public Class FrmActivation
    ''' <summary>
    ''' One connection object serves both the load check and the unlock save. Each user opens it and
    ''' closes it again, because calling Open on a connection that is already open throws.
    ''' </summary>
    Private oledbconn As New OleDbConnection

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If (MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Matrix+")) Then
            End
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Decides at start-up whether this machine is already unlocked. It re-encrypts the hard-disk
    ''' value plus the stored serial and looks for that exact text among the saved unlock codes. A
    ''' hit goes straight to the language panel; a miss shows the intro panel.
    ''' </summary>
    Private Sub FormActivation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frm As New frmSplashScreen

        Dim oledbCmd As New OleDbCommand
        Dim adapter As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim MyDB As String

        Try


            ' The Flash logo is loaded from the install folder, so the resource\swf folder must
            ' ship beside the executable.
            logoShock.Movie = My.Application.Info.DirectoryPath & "\resource\swf\logo.swf"

            MyDB = My.Application.Info.DirectoryPath & "\db\matrixPlusDotNetDB.mdb"

            ' The Jet 4.0 OLE DB provider opens the password-protected Access file kept under the
            ' install folder's db directory.
            oledbconn.ConnectionString = "Provider=Microsoft.Jet.OleDb.4.0;Data Source=" & MyDB & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            oledbconn.Open()
            Dim oledbstring As String = "SELECT ID from serial"

            oledbCmd = oledbconn.CreateCommand
            oledbCmd.CommandText = oledbstring

            adapter.SelectCommand = oledbCmd

            ds.Clear()
            adapter.Fill(ds)

            Dim sn As String

            ' With no stored serial the lookup key is built from an empty serial. For example,
            ' HddNo "ABC" gives the plaintext "ABC.Matrix+".
            If ds.Tables(0).Rows.Count > 0 Then
                sn = ds.Tables(0).Rows(0)("ID")
            Else
                sn = ""
            End If

            ' getSerialKey must run first because it fills HddNo, which the next line reads.
            getSerialKey()
            ' The plaintext is HddNo, then ".Matrix+", then the serial. For HddNo "ABC" and serial
            ' "123" that is "ABC.Matrix+123", the same text GlassButton7_Click expects after
            ' decrypting an unlock code. The stored code can only match if Encrypt gives the same
            ' output for the same inputs, which the fixed salt and init vector passed here allow.
            EncryptMsg = RijndaelSimple.Encrypt(HddNo & ".Matrix+" & sn, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)

            Dim oledbcomstring As String = "SELECT EncryptHDDKey FROM Encrypt_Decrypt WHERE EncryptHDDKey=?"

            Dim com As New OleDbCommand(oledbcomstring, oledbconn)
            com.Parameters.AddWithValue("@EncryptHDDKey", EncryptMsg)
            Dim reader As OleDbDataReader = com.ExecuteReader()

            ' Any matching row counts as unlocked. The table only ever holds unlock codes that
            ' passed the check in GlassButton7_Click.
            If reader.HasRows = True Then
                lock = False
                Panel5.Visible = True
                Panel2.Visible = False
                btnGo.Visible = True
                btnGo.Focus()
                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Select Language"

                ' When the user turned off the language prompt, the splash form opens at once.
                ' ShowDialog blocks, so this form is hidden only after the splash closes.
                If GetSetting("languageAlwaysShow") = "false" Then

                    frm.ShowDialog()
                    Me.Visible = False
                    Me.ShowInTaskbar = False

                End If
            Else

                ' Panel2 sits above Panel4 in z-order because it was added to Controls earlier, so
                ' showing it covers Panel4, which is visible from the designer.
                Panel2.Visible = True
            End If

            oledbconn.Close()

            ' Runs in both branches, so the language panel's radios and checkbox already reflect
            ' the saved settings whenever that panel appears.
            Call loadSetup()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Selects the radio for the saved language code. These are the same codes the Go button
    ''' writes, and English is stored as an empty string. An unknown code leaves the designer
    ''' default, English, checked.
    ''' </summary>
    Sub loadSetup()
        Try

            Dim language As String = GetSetting("language")
            If language = "" Then
                rdoEnglish.Checked = True
            ElseIf language = "CHI" Then
                rdoChinese.Checked = True
            ElseIf language = "GER" Then
                rdoGerman.Checked = True
            ElseIf language = "JAP" Then
                rdoJapanese.Checked = True
            ElseIf language = "TUR" Then
                rdoTurkish.Checked = True
            ElseIf language = "SPA" Then
                rdoSpanish.Checked = True
            ElseIf language = "FR" Then
                rdofrench.Checked = True
            ElseIf language = "MX" Then
                rdoSpaMX.Checked = True
            End If

            ' Anything other than "true", including a missing setting, unchecks the box. This
            ' overrides the designer's Checked = True.
            If GetSetting("languageAlwaysShow") = "true" Then
                ChkBoxAlwaysShow.Checked = True
            Else
                ChkBoxAlwaysShow.Checked = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            getSerialKey()
            getMACAdd()
            getProcessorNo()
            getIPAddressPC()


            CombineText = HddNo & "|" & MacAdd & "|" & IPAdd & "|" & ProcNo & "|" & PCName & "|" & ".Matrix+"
            cipherText = RijndaelSimple.Encrypt(CombineText, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)

            TxtEncrypt.Text = cipherText
            Panel2.Visible = False
            Panel3.Visible = True
            Panel3.BringToFront()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try


    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Clipboard.SetDataObject(TxtEncrypt.Text)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Panel3.Visible = False
            Panel2.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If (MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Matrix+")) Then
            End
        Else
            Exit Sub
        End If

    End Sub

    Private Sub btnUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Panel2.Visible = False
            Panel4.Visible = True
            Panel4.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmSplashScreen

        Try

            If rdoEnglish.Checked = False And rdoGerman.Checked = False And rdoJapanese.Checked = False And rdoChinese.Checked = False And rdoTurkish.Checked = False And rdoSpanish.Checked = False And rdoSpaMX.Checked = False Then

                MsgBox("Please select the default language to use:", MsgBoxStyle.Information, "Matrix+")

            Else
                If rdoEnglish.Checked = True Then

                    language = ""
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "")

                ElseIf rdoGerman.Checked = True Then
                    language = "GER"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "GER")

                ElseIf rdoJapanese.Checked = True Then
                    language = "JAP"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "JAP")

                ElseIf rdoChinese.Checked = True Then
                    language = "CHI"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "CHI")

                ElseIf rdoTurkish.Checked = True Then
                    language = "TUR"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "TUR")

                ElseIf rdoSpanish.Checked = True Then
                    language = "SPA"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "SPA")
                ElseIf rdofrench.Checked = True Then
                    language = "FR"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "FR")

                ElseIf rdoSpaMX.Checked = True Then
                    language = "MX"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "MX")

                End If

                If ChkBoxAlwaysShow.Checked = True Then
                    SaveSetting("languageAlwaysShow", "true")

                Else
                    SaveSetting("languageAlwaysShow", "false")

                End If

            End If

            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            TxtEnter.Text = Clipboard.GetDataObject.GetData(DataFormats.Text)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    Private Sub btnback1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Panel4.Visible = False
            Panel2.Visible = True
            Panel2.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try

    End Sub


    ''' <summary>
    ''' Records a successful unlock. The unlock code is stored exactly as typed, which is the string
    ''' FormActivation_Load later compares against. The serial table is then replaced with the new
    ''' serial. It expects oledbconn to be closed on entry; FormActivation_Load closes it before the
    ''' user can reach this step.
    ''' </summary>
    Private Sub SaveEncryptHdd()
        Try

            Dim oledbcomstring As String = "INSERT INTO Encrypt_Decrypt(EncryptHDDKey)values(?)"
            oledbconn.Open()
            Dim oledbWriteT As New OleDbCommand(oledbcomstring, oledbconn)
            oledbWriteT.Parameters.AddWithValue("@EncryptHDDKey", TxtEnter.Text)
            oledbWriteT.ExecuteNonQuery()

            Dim oledbstringSN As String
            ' The serial table is cleared before the insert so that it keeps a single row.
            ' FormActivation_Load reads only Rows(0), so an older serial left in place could be
            ' read instead of the new one.
            Dim oledbdelSN As String = "DELETE ID FROM serial"
            Dim oldbdelSn As New OleDbCommand(oledbdelSN, oledbconn)
            oldbdelSn.ExecuteNonQuery()


            oledbstringSN = "INSERT INTO serial(ID)values(?)"
            Dim oledbWriteSN As New OleDbCommand(oledbstringSN, oledbconn)
            oledbWriteSN.Parameters.AddWithValue("@ID", TextBox1.Text)
            oledbWriteSN.ExecuteNonQuery()

            oledbconn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

#Region "Activation2"

    ''' <summary>
    ''' Builds the activation code the user sends off. The four getters fill HddNo, MacAdd, ProcNo
    ''' and IPAdd before they are joined. The result has the form "HDD|MAC|IP|PROC|PC|.Matrix+", and
    ''' that text is encrypted with the same cipher settings used for unlock codes.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Try
            getSerialKey()
            getMACAdd()
            getProcessorNo()
            getIPAddressPC()

            CombineText = HddNo & "|" & MacAdd & "|" & IPAdd & "|" & ProcNo & "|" & PCName & "|" & ".Matrix+"
            cipherText = RijndaelSimple.Encrypt(CombineText, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)

            TxtEncrypt.Text = cipherText
            Panel2.Visible = False
            Panel3.Visible = True
            ' BringToFront is needed because Panel3 was added to Controls after Panel2 and Panel5,
            ' so it lies below them in z-order.
            Panel3.BringToFront()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try


    End Sub


    ''' <summary>
    ''' End stops the process at once. Form Closing events do not run and nothing further is saved.
    ''' </summary>
    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If (MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Matrix+")) Then
            End
        Else
            Exit Sub
        End If
    End Sub

    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            Panel2.Visible = False
            Panel4.Visible = True
            ' Panel4 was added to Controls last, so it is lowest in z-order; without BringToFront
            ' it could stay hidden behind another visible panel.
            Panel4.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Try
            Panel3.Visible = False
            ' Panel3 was brought to the front when it was shown, so hiding it is enough to reveal
            ' Panel2 underneath.
            Panel2.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try

    End Sub

    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Clipboard.SetDataObject(TxtEncrypt.Text)
    End Sub

    Private Sub GlassButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.Click
        Try
            Panel4.Visible = False
            Panel2.Visible = True
            ' Panel4 was brought above Panel2 on the way in, so Panel2 is raised again before the
            ' user sees it.
            Panel2.BringToFront()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the unlock code against this machine and the serial typed by the user. The code is
    ''' decrypted and the result must equal HddNo &amp; ".Matrix+" &amp; serial. For example, HddNo
    ''' "ABC" and serial "123" require the plaintext "ABC.Matrix+123". A match is saved so that
    ''' later start-ups skip this screen.
    ''' </summary>
    Private Sub GlassButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlock.Click
        Try
            ' In VB a string compared with Nothing is equal to "", so an empty box in either field
            ' leaves the handler silently with no message.
            If TxtEnter.Text = Nothing Or TextBox1.Text = Nothing Then
                Exit Sub
            Else
                ' Text that is not a valid cipher string makes Decrypt throw; the Catch below then
                ' shows the exception message instead of the mismatch prompt.
                DecryptMsg1 = RijndaelSimple.Decrypt(TxtEnter.Text, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)

                ' HddNo is read again here rather than reused, so the comparison always uses the
                ' current disk value.
                getSerialKey()

                If HddNo & ".Matrix+" & TextBox1.Text = DecryptMsg1 Then
                    'UNLOCK
                    SaveEncryptHdd()
                    MsgBox("Your software has been unlocked successfully.", MsgBoxStyle.Information, "Matrix+")
                    lock = False
                    Panel5.Visible = True
                    ' Hiding Panel4 is what reveals Panel5. Panel5 was made visible first, and
                    ' Panel4 may have been brought in front of it.
                    Panel4.Visible = False
                    btnGo.Visible = True
                    Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Select Language"
                Else

                    MsgBox("Sorry,your unlock code is mismatch,please try again by inserting the correct unlock code", MsgBoxStyle.Information, "Matrix+")
                    TxtEnter.Text = Nothing
                    ' Both inputs are cleared on a mismatch, so the user must enter the unlock
                    ' code and the serial again.
                    TextBox1.Text = Nothing
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try


    End Sub

    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        Try
            ' The clipboard text replaces the unlock-code box only; the serial field is left as it
            ' is.
            TxtEnter.Text = Clipboard.GetDataObject.GetData(DataFormats.Text)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the chosen language and the prompt flag, then hands control to the splash form.
    ''' parameterLanguage is "parameterDesc" followed by the code, for example "parameterDescGER",
    ''' or just "parameterDesc" for English.
    ''' </summary>
    Private Sub GlassButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click


        Dim frm As New frmSplashScreen

        Try

            If rdoEnglish.Checked = False And rdoGerman.Checked = False And rdoJapanese.Checked = False And rdoChinese.Checked = False And rdoTurkish.Checked = False And rdoSpanish.Checked = False And rdoSpaMX.Checked = False And rdofrench.Checked = False Then

                MsgBox("Please select the default language to use:", MsgBoxStyle.Information, "Matrix+")

            Else
                If rdoEnglish.Checked = True Then

                    language = ""
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "")

                ElseIf rdoGerman.Checked = True Then
                    language = "GER"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "GER")

                ElseIf rdoJapanese.Checked = True Then
                    language = "JAP"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "JAP")

                ElseIf rdoChinese.Checked = True Then
                    language = "CHI"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "CHI")

                ElseIf rdoTurkish.Checked = True Then
                    language = "TUR"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "TUR")

                ElseIf rdoSpanish.Checked = True Then
                    language = "SPA"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "SPA")
                ElseIf rdofrench.Checked = True Then
                    language = "FR"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "FR")

                ElseIf rdoSpaMX.Checked = True Then
                    language = "MX"
                    parameterLanguage = "parameterDesc" & language

                    SaveSetting("language", "MX")
                End If

                If ChkBoxAlwaysShow.Checked = True Then
                    SaveSetting("languageAlwaysShow", "true")

                Else
                    SaveSetting("languageAlwaysShow", "false")

                End If
                ' LoadCheck is set only in this branch, after a language has been saved.
                LoadCheck = True
            End If
            ' Form.ActiveForm is whichever form currently has focus, normally this one, and it is
            ' hidden before the splash opens modally.
            FrmActivation.ActiveForm.Hide()
            frm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' Exit on the language panel uses the same confirm-then-End path as the intro panel.
    ''' </summary>
    Private Sub GlassButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If (MsgBoxResult.Yes = MsgBox("Do you want to Exit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Matrix+")) Then
            End
        Else
            Exit Sub
        End If
    End Sub
#End Region


    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Try

            ' The manual is opened from the install folder's resource\Files directory, so that
            ' file has to ship with the program.
            Dim fileName As String = My.Application.Info.DirectoryPath & "\resource\Files\Matrix+_Manual.pdf"
            Help.ShowHelp(Me.Parent, fileName)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub

    Private Sub FrmActivation_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp

    End Sub
End Class
