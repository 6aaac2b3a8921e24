Imports System.Runtime.InteropServices

''' <summary>
''' Captures the screen, the active window or its client area into a bitmap handle that
''' Image.FromHbitmap accepts; DeleteObject frees such a handle.
''' </summary>
Public Class ScreenSnaperHelper

    Public Enum eSnapType
        Desktop
        ActiveWindow
        ActiveClientArea
    End Enum

    <DllImport("gdi32.dll", EntryPoint:="DeleteObject")> _
    Private Shared Function GdiDeleteObject(ByVal hObject As IntPtr) As Boolean
    End Function

    <DllImport("gdiplus", EntryPoint:="GdipDisposeImage")> _
    Private Shared Function GdipDisposeImage(ByVal image As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Returns a new GDI bitmap handle of the chosen area, or IntPtr.Zero for an empty area; the
    ''' caller owns the handle and frees it with DeleteObject below.
    ''' </summary>
    Public Shared Function GetSnapType(ByVal SnapType As eSnapType) As IntPtr
        ' Desktop, and every type while no form of this application is active, captures only the
        ' primary screen.
        Dim area As Rectangle = Screen.PrimaryScreen.Bounds
        Dim active As Form = Form.ActiveForm
        If active IsNot Nothing Then
            Select Case SnapType
                Case eSnapType.ActiveWindow
                    area = active.Bounds
                Case eSnapType.ActiveClientArea
                    ' CopyFromScreen takes screen coordinates, so the client rectangle is mapped
                    ' out of client space.
                    area = active.RectangleToScreen(active.ClientRectangle)
            End Select
        End If
        ' New Bitmap rejects a zero or negative size, so such an area returns IntPtr.Zero instead.
        If area.Width <= 0 OrElse area.Height <= 0 Then Return IntPtr.Zero
        Using snap As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(snap)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            ' GetHbitmap makes a separate GDI copy, so the handle outlives the disposal of snap.
            Return snap.GetHbitmap()
        End Using
    End Function

    Public Shared Sub DeleteObject(ByVal hObject As IntPtr)
        ' Win32NT platforms free the handle through gdi32; any other platform value passes it to
        ' GDI+'s GdipDisposeImage.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            GdiDeleteObject(hObject)
        Else
            GdipDisposeImage(hObject)
        End If
    End Sub

End Class
