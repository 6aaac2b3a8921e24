Partial Public Class frm40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every close request; the title-bar button and a Close call are handled alike, while
    ''' an application exit or a system shutdown is allowed to close the form.
    ''' </summary>
    Private Sub frm40_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.ApplicationExitCall OrElse e.CloseReason = CloseReason.WindowsShutDown Then Return
        ' Cancelling keeps the form from being disposed, so the same instance and its label state
        ' can be shown again; a disposed form would throw on a later Show.
        e.Cancel = True
        ' Hide only clears Visible, and the form stays loaded.
        Me.Hide()
    End Sub

End Class
