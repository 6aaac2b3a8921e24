Partial Public Class frm40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every close request, because CloseReason is never checked; the title-bar button, a
    ''' Close call and an application exit are all handled alike.
    ''' </summary>
    Private Sub frm40_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps the form from being disposed, so the same instance and its label state
        ' can be shown again; a disposed form would throw on a later Show.
        e.Cancel = True
        ' Hide only clears Visible, and the form stays loaded.
        Me.Hide()
    End Sub

End Class
