''' <summary>The settings file the language choice is kept in (MatrixModule1).</summary>
Public Class SettingsFileTests

    <Fact>
    Public Sub SetupWritesDefaultsThatSaveSettingChangesAndExtends()
        Dim original As String = settingsFile
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        settingsFile = Path.Combine(folder, "settings.mts")
        Try
            setupSettingsFile()
            Assert.Equal("", MatrixModule1.GetSetting("language"))
            Assert.Equal("true", MatrixModule1.GetSetting("languageAlwaysShow"))
            Assert.Null(MatrixModule1.GetSetting("missing"))

            MatrixModule1.SaveSetting("language", "GER")
            MatrixModule1.SaveSetting("newKey", "1")
            setupSettingsFile() ' an existing file is left as it is
            Assert.Equal("GER", MatrixModule1.GetSetting("language"))
            Assert.Equal("1", MatrixModule1.GetSetting("newKey"))
        Finally
            settingsFile = original
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
