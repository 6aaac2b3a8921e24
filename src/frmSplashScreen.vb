''' <summary>
''' Start-up splash: shows the program's title and version, and closes itself when its timer
''' ticks, so the ShowDialog calls that open it return on their own.
''' </summary>
Public Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        tmrClose.Start()
    End Sub

    Private Sub tmrClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClose.Tick
        tmrClose.Stop()
        Me.Close()
    End Sub

End Class
