Public Class frmPrinciple

    ''' <summary>
    ''' Places the popup 200 pixels above principleLocation and horizontally near it, clamped at
    ''' both edges. Example: X=50 gives left 10; with frmMain 800 wide, X=750 gives 550 and X=400
    ''' gives 300.
    ''' </summary>
    Private Sub frmPrinciple_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Placeholder title that stays if loading the movie throws, because principleName is
            ' only assigned afterwards.
            Label1.Text = "Principle Changes"
            If principleLocation.X < 99 Then
                Me.Location = New Point(10, principleLocation.Y - 200)
            Else
                If principleLocation.X > (frmMain.Size.Width - 100) Then
                    Me.Location = New Point(frmMain.Size.Width - 250, principleLocation.Y - 200)
                Else
                    Me.Location = New Point(principleLocation.X - 100, principleLocation.Y - 200)
                End If
            End If
            Me.AxShockwaveFlash1.Movie = principleFile
            Label1.Text = principleName

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Private Sub frmPrinciple_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the popup first, then asks the main form to open the principle's details.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()
        frmMain.openDetail(principleHelp, principleIDhelp)
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Me.Close()
    End Sub
End Class
