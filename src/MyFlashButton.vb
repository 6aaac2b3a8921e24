''' <summary>
''' Subclasses the Flash ActiveX host so that a hover message in its window procedure becomes the
''' HoverActivate event that shockbutton handles.
''' </summary>
Public Class MyFlashButton
 Inherits AxShockwaveFlashObjects.AxShockwaveFlash

    Private WithEvents mFlashButton As AxShockwaveFlashObjects.AxShockwaveFlash
    Private ctrl As Control
    Public Event HoverActivate(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()

        mFlashButton = Me

    End Sub

    Public Sub AssignHandle(ByRef handle As IntPtr)

    End Sub
    'To be used in a user control
    'if you click on the user control to access the base class simply follow the pattern
    'of the control clicked i.e. if it is a flash button then mine is called myflashButton
    Public Sub New(ByVal ctrl As Control)

        Me.ctrl = ctrl
        Me.AssignHandle(ctrl.Handle)

    End Sub

    ''' <summary>
    ''' On a hover message the event is raised with ctrl as sender, before the Flash control sees
    ''' the message.
    ''' </summary>
    <System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'This proc is to handle the dummy events to be actually used by my real
        'components
        Select Case m.Msg
            Case &H2A1 ' WM_MOUSEHOVER
                RaiseEvent HoverActivate(ctrl, New EventArgs)
        End Select

        ' Every message, hover included, still reaches the Flash control; since the hover handler
        ' opens a modal window, this call waits until that window closes.
        MyBase.WndProc(m)
    End Sub
End Class
