Public Class FrmAbout
    Private Sub FrmAbout_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Runs when the window first loads. The logo movie is read at run time from
    ''' resource\swf\logo.swf under the application's install folder. If it can't be set, the error
    ''' is shown in a message box and the window still opens, just without the animation.
    ''' </summary>
    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            logoShock.Movie = My.Application.Info.DirectoryPath + "\resource\swf\logo.swf"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Hands the website text to the shell to open. Any failure is shown as a message
            ' rather than closing the dialog.
            System.Diagnostics.Process.Start("www.redleaf.example")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Common Files\Microsoft Shared\MSInfo\msinfo32.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Form.ActiveForm.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Opens the licence window modally through its default instance, so this window waits
            ' until it closes.
            FrmEULA.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSysInfo.Click
        Try
            ' Starts the system information tool from a fixed install path. If the file isn't
            ' there, the exception's message is shown instead.
            System.Diagnostics.Process.Start("C:\Program Files\Common Files\Microsoft Shared\MSInfo\msinfo32.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Closes the form that has focus. When this button is clicked, that is this dialog.
            Form.ActiveForm.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
End Class
