''' <summary>The settings file the language choice is kept in (MatrixModule1).</summary>
Public Class SettingsFileTests

    <Fact>
    Public Sub SetupWritesDefaultsThatSaveSettingChangesAndExtends()
        ' Points the shared settingsFile at a new temp folder, so the real settings stay
        ' untouched; Finally restores the path and deletes the folder even when an assertion
        ' fails.
        Dim original As String = settingsFile
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        settingsFile = Path.Combine(folder, "settings.mts")
        Try
            setupSettingsFile()
            ' A new file holds an empty language and "true" for languageAlwaysShow, and a key
            ' never written reads as Nothing, not as an empty string.
            Assert.Equal("", GetSetting("language"))
            Assert.Equal("true", GetSetting("languageAlwaysShow"))
            Assert.Null(GetSetting("missing"))

            SaveSetting("language", "GER")
            SaveSetting("newKey", "1")
            setupSettingsFile() ' an existing file is left as it is
            Assert.Equal("GER", GetSetting("language"))
            Assert.Equal("1", GetSetting("newKey"))
        Finally
            settingsFile = original
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
