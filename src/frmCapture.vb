Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Threading.Thread
Imports System.Environment
Imports System.Windows.Forms

Public Class frmCapture

    ''' <summary>
    ''' Chooses where GetSnap sends the captured bitmap.
    ''' </summary>
    Public Enum eSnapMode
        ToClipBoard
        ToImage
    End Enum

    Private Sub frmCapture_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox1.Image = captureImage
        PictureBox1.Refresh()
        ' GetSnap always closes this form in its Finally block, so the form closes as soon as the
        ' save dialog is dismissed, whatever the outcome.
        GetSnap(ScreenSnaperHelper.eSnapType.ActiveClientArea, eSnapMode.ToImage)

    End Sub
    ''' <summary>
    ''' Gets a bitmap handle from ScreenSnaperHelper for SnapType and sends it to the clipboard or
    ''' to a file. Returns True only when the handle is non-zero and the chosen path succeeds; any
    ''' exception gives False.
    ''' </summary>
    Public Function GetSnap(ByVal SnapType As Integer, ByVal SnapMode As eSnapMode) As Boolean
        Dim bRet As Boolean = True
        Dim hBmp As IntPtr = IntPtr.Zero

        Try
            hBmp = ScreenSnaperHelper.GetSnapType(SnapType)

            If (Not Object.Equals(hBmp, IntPtr.Zero)) Then
                Select Case SnapMode
                    Case eSnapMode.ToClipBoard
                        bRet = SnapToClipboard(hBmp)
                    Case eSnapMode.ToImage
                        bRet = SnapToImage(hBmp)
                    Case Else
                        bRet = False
                End Select
            Else
                bRet = False
            End If
        Catch ex As Exception
            bRet = False
        Finally
            ' Image.FromHbitmap works on a copy, so the GDI handle is freed here on every path,
            ' including after an exception.
            If (Not Object.Equals(hBmp, IntPtr.Zero)) Then
                ScreenSnaperHelper.DeleteObject(hBmp)
            End If
            Me.Close()
        End Try

        Return bRet
    End Function
    Private Function SnapToClipboard(ByRef hBitmap As IntPtr) As Boolean
        Dim bRet As Boolean = True

        Try
            ' Passing True keeps the image on the clipboard after the application exits.
            Clipboard.SetDataObject(Image.FromHbitmap(hBitmap), True)
        Catch ex As Exception
            bRet = False
        End Try

        Return bRet
    End Function
    ''' <summary>
    ''' Returns False if the user cancels the dialog or the save throws. The file format comes from
    ''' the chosen file name's extension, not from the selected filter.
    ''' </summary>
    Private Function SnapToImage(ByRef hBitmap As IntPtr) As Boolean
        Dim bRet As Boolean = True
        Dim svaImage As SaveFileDialog = Nothing

        Try
            svaImage = New SaveFileDialog
            With svaImage
                .Title = "Save Snap To Image"
                .OverwritePrompt = True
                ' Index 1 is the bitmap entry, and DefaultExt adds ".bmp" when the user types a
                ' name with no extension.
                .FilterIndex = 1
                .FileName = "Image"
                .DefaultExt = "bmp"
                .Filter = "Bitmap Image (*.bmp)|*.bmp|" & _
                          "Enhanced Metafile (*.emf)|*.emf|" & _
                          "Graphics Interchange Format (*.gif)|*.gif|" & _
                          "Joint Photographic Experts Group (*.jpg)|*.jpg|" & _
                          "Portable Network Graphics (*.png)|*.png|" & _
                          "Tag Image File Format (*.tif)|*.tif|" & _
                          "Windows Metafile (*.wmf)|*.wmf"
            End With

            If (svaImage.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Using imgSnap As Image = Image.FromHbitmap(hBitmap)
                    Dim ifSave As System.Drawing.Imaging.ImageFormat = GetImageFormat(svaImage.FileName)
                    If (ifSave.Equals(System.Drawing.Imaging.ImageFormat.Emf) OrElse _
                        ifSave.Equals(System.Drawing.Imaging.ImageFormat.Wmf)) Then
                        SaveMetafile(imgSnap, svaImage.FileName, _
                            ifSave.Equals(System.Drawing.Imaging.ImageFormat.Wmf))
                    Else
                        imgSnap.Save(svaImage.FileName, ifSave)
                    End If
                End Using
            Else
                bRet = False
            End If
        Catch ex As Exception
            bRet = False
        Finally
            ' The dialog is disposed in Finally so it is released even when showing or saving
            ' throws.
            If (Not svaImage Is Nothing) Then
                svaImage.Dispose()
                svaImage = Nothing
            End If
        End Try

        Return bRet
    End Function
    Private Declare Function GdipEmfToWmfBits Lib "gdiplus.dll" (ByVal hEmf As IntPtr, _
        ByVal cbData16 As UInteger, ByVal pData16 As Byte(), ByVal iMapMode As Integer, _
        ByVal eFlags As Integer) As UInteger
    Private Declare Function DeleteEnhMetaFile Lib "gdi32.dll" (ByVal hemf As IntPtr) As Boolean
    Private Sub SaveMetafile(ByVal img As Image, ByVal FileName As String, ByVal bWmf As Boolean)
        Using gRef As Graphics = Graphics.FromImage(img)
            Dim hdc As IntPtr = gRef.GetHdc()
            Try
                Using ms As New MemoryStream()
                    Using mf As New System.Drawing.Imaging.Metafile(ms, hdc, _
                        New RectangleF(0, 0, img.Width, img.Height), _
                        System.Drawing.Imaging.MetafileFrameUnit.Pixel, _
                        System.Drawing.Imaging.EmfType.EmfOnly)
                        Using gMf As Graphics = Graphics.FromImage(mf)
                            gMf.DrawImage(img, 0, 0, img.Width, img.Height)
                        End Using
                        If bWmf Then
                            ' 8 = MM_ANISOTROPIC, 2 = include the placeable header.
                            Dim hEmf As IntPtr = mf.GetHenhmetafile()
                            Try
                                Dim cb As UInteger = GdipEmfToWmfBits(hEmf, 0UI, Nothing, 8, 2)
                                Dim buf(CInt(cb) - 1) As Byte
                                GdipEmfToWmfBits(hEmf, cb, buf, 8, 2)
                                File.WriteAllBytes(FileName, buf)
                            Finally
                                DeleteEnhMetaFile(hEmf)
                            End Try
                        End If
                    End Using
                    If Not bWmf Then File.WriteAllBytes(FileName, ms.ToArray())
                End Using
            Finally
                gRef.ReleaseHdc(hdc)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Lowercases the name and matches its extension. For example, "Shot.JPG" becomes "shot.jpg"
    ''' and maps to Jpeg. Any other ending, such as ".png" or ".jpeg", keeps the Png default.
    ''' </summary>
    Private Function GetImageFormat(ByVal FileName As String) As System.Drawing.Imaging.ImageFormat
        Dim ifRet As System.Drawing.Imaging.ImageFormat = _
            System.Drawing.Imaging.ImageFormat.Png
        FileName = FileName.ToLower()
        With FileName
            If (.EndsWith(".bmp")) Then
                ifRet = System.Drawing.Imaging.ImageFormat.Bmp
            ElseIf (.EndsWith(".emf")) Then
                ifRet = System.Drawing.Imaging.ImageFormat.Emf
            ElseIf (.EndsWith(".gif")) Then
                ifRet = System.Drawing.Imaging.ImageFormat.Gif
            ElseIf (.EndsWith(".jpg")) Then
                ifRet = System.Drawing.Imaging.ImageFormat.Jpeg
            ElseIf (.EndsWith(".tif")) Then
                ifRet = System.Drawing.Imaging.ImageFormat.Tiff
            ElseIf (.EndsWith(".wmf")) Then
                ifRet = System.Drawing.Imaging.ImageFormat.Wmf
            End If
        End With

        Return ifRet
    End Function
End Class
