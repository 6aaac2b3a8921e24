''' <summary>The start as a user meets it: the activation screen, with the licence check in force.</summary>
<Collection("Window thread")>
Public Class StartTests

    ''' <summary>
    ''' Shows the activation screen and pumps messages once, so its Load handling and first panel
    ''' layout are done before the caller asserts; callers create Dialogs first, so its timer is
    ''' already running to answer any box the start opens.
    ''' </summary>
    Private Shared Function Activation(ByVal dialogs As Dialogs) As FrmActivation
        Dim screen As New FrmActivation
        screen.Show()
        Application.DoEvents()
        Return screen
    End Function

    <Fact>
    Public Sub WithNoStoredCodeTheIntroPanelShowsAndTheLockStays()
        OnUi(
            Sub()
                ' Saves the shared lock flag and forces it True to start as a locked install;
                ' Finally puts it back, because App.Main sets lock False only when it first
                ' creates the main window.
                Dim before As Boolean = lock
                lock = True
                Try
                    Using dialogs As New Dialogs
                        Dim screen As FrmActivation = Activation(dialogs)
                        Assert.True(screen.Panel2.Visible)
                        Assert.False(screen.Panel5.Visible)
                        Assert.True(lock)
                        ' Dialogs records the text of every message box, so an empty list means
                        ' the locked start opened none.
                        Assert.Empty(dialogs.Messages)
                        screen.Dispose()
                    End Using
                Finally
                    lock = before
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub TheActivationCodeComesFromThisMachineAndIsCopied()
        OnUi(
            Sub()
                Using dialogs As New Dialogs
                    Dim screen As FrmActivation = Activation(dialogs)
                    ' Activate shows Panel3 with the code in TxtEncrypt, and afterwards the module
                    ' values HddNo, MacAdd and ProcNo must all be filled.
                    screen.btnActive.PerformClick()
                    Dim code As String = screen.TxtEncrypt.Text
                    Assert.True(screen.Panel3.Visible)
                    Assert.False(String.IsNullOrEmpty(code))
                    Assert.False(String.IsNullOrEmpty(HddNo))
                    Assert.False(String.IsNullOrEmpty(MacAdd))
                    Assert.False(String.IsNullOrEmpty(ProcNo))
                    ' Going back and activating again must give the same text, so the code stays
                    ' fixed for the machine and does not change with each click.
                    screen.btnBack.PerformClick()
                    Assert.True(screen.Panel2.Visible)
                    screen.btnActive.PerformClick()
                    Assert.Equal(code, screen.TxtEncrypt.Text)
                    screen.btnCopy.PerformClick()
                    ' The clipboard works here because OnUi runs the body on the STA window
                    ' thread.
                    Assert.Equal(code, Clipboard.GetText())
                    Assert.Empty(dialogs.Messages)
                    screen.Dispose()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub UnlockDoesNothingWithAnEmptyFieldAndRefusesAWrongCode()
        OnUi(
            Sub()
                Dim before As Boolean = lock
                lock = True
                Try
                    Using dialogs As New Dialogs
                        Dim screen As FrmActivation = Activation(dialogs)
                        ' Next leads to Panel4, where Paste copies the clipboard text into
                        ' TxtEnter.
                        screen.btnNext.PerformClick()
                        Assert.True(screen.Panel4.Visible)
                        Clipboard.SetText("some code")
                        screen.btnPaste.PerformClick()
                        Assert.Equal("some code", screen.TxtEnter.Text)
                        ' With TextBox1 still empty, Unlock shows no message and keeps the pasted
                        ' text.
                        screen.btnUnlock.PerformClick()
                        Assert.Empty(dialogs.Messages)
                        Assert.Equal("some code", screen.TxtEnter.Text)

                        screen.TextBox1.Text = "12345"
                        ' The code is encrypted with the program's own key settings but names
                        ' another machine, so Unlock must report a mismatch, clear both fields,
                        ' keep lock True and leave the language panel Panel5 hidden.
                        screen.TxtEnter.Text = RijndaelSimple.Encrypt("another machine.Matrix+12345", passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)
                        screen.btnUnlock.PerformClick()
                        Assert.Contains(dialogs.Messages, Function(m) m.Contains("mismatch"))
                        Assert.Equal("", screen.TxtEnter.Text)
                        Assert.Equal("", screen.TextBox1.Text)
                        Assert.True(lock)
                        Assert.False(screen.Panel5.Visible)
                        screen.Dispose()
                    End Using
                Finally
                    lock = before
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub GoWithGermanSavesTheLanguage()
        OnUi(
            Sub()
                ' Works on a temp copy of the settings file so that saving GER leaves the real one
                ' unchanged; Finally deletes the copy and resets language, and parameterLanguage,
                ' which is "parameterDesc" plus the language code, for example parameterDescGER.
                Dim original As String = settingsFile
                Dim before As String = language
                settingsFile = Path.GetTempFileName()
                File.Copy(original, settingsFile, True)
                Try
                    Using dialogs As New Dialogs
                        Dim screen As FrmActivation = Activation(dialogs)
                        ' the language panel as an accepted unlock code leaves it
                        screen.Panel4.Visible = False
                        screen.Panel2.Visible = False
                        screen.Panel5.Visible = True
                        screen.btnGo.Visible = True
                        screen.rdoGerman.Checked = True
                        screen.ChkBoxAlwaysShow.Checked = False
                        ' Waits, for five seconds at the most, until the window manager has made
                        ' the screen the active window, and only then clicks Go.
                        Activated(screen)
                        screen.btnGo.PerformClick()
                        ' Go must store both choices in the settings file, set parameterLanguage
                        ' from the chosen language and leave LoadCheck True.
                        Assert.Equal("GER", MatrixModule1.GetSetting("language"))
                        Assert.Equal("false", MatrixModule1.GetSetting("languageAlwaysShow"))
                        Assert.Equal("parameterDescGER", parameterLanguage)
                        Assert.True(LoadCheck)
                        screen.Dispose()
                    End Using
                Finally
                    File.Delete(settingsFile)
                    settingsFile = original
                    language = before
                    parameterLanguage = "parameterDesc" & before
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub BehindTheCheckTheMainWindowListsTheTechnicalParameters()
        OnUi(
            Sub()
                ' The first use of Main opens the main window with lock False and LoadCheck True;
                ' before each later test, OnUi's Restore sets it back to English with the
                ' technical domain on both pages.
                Dim items As List(Of String) = Texts(Main.lstImproving)
                Assert.Equal(39, items.Count)
                Assert.Equal("Weight of moving object", items(0))
                Assert.Equal(items, Texts(Main.lstStopping))
                Assert.Equal("TechParameter", tableName)
                Assert.True(Main.MnuItemEnglish.Checked)
            End Sub)
    End Sub

End Class
