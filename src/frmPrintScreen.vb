''' <summary>
''' Screen-capture viewer form. A left-button drag draws a yellow rectangle on a working copy of the
''' image. Releasing the button crops that rectangle from m_CurrentBitmap into picCopy. Copy and
''' Paste then move picCopy's image to and from the clipboard. Nothing is ever drawn on
''' m_CurrentBitmap, so each new rectangle starts from an unmarked image.
''' </summary>
Public Class frmPrintScreen
    Private FileName As String
    ''' <summary>
    ''' This PictureBox is never added to Controls, so it is not shown. It holds the last cropped
    ''' selection, or Nothing after Reset, and Copy and Paste read its Image.
    ''' </summary>
    Private picCopy As New PictureBox
    ' The original bitmap.
    Private m_OriginalBitmap As Bitmap

    ' The current bitmap.
    Private m_CurrentBitmap As Bitmap

    ' The temporary bitmap.
    Private m_TempBitmap As Bitmap

    Private bm_copy As Bitmap

    ' Graphics object to draw result.
    Private m_Gr As Graphics

    ' Pen to highlight the result.
    Private m_Pen As Pen

    ' True while we are selecting an area.
    Private m_SelectingArea As Boolean

    ' The selected area.
    Private m_X1, m_Y1, m_X2, m_Y2 As Integer

    ''' <summary>
    ''' Shows oBackground and makes two separate copies of it. m_OriginalBitmap only supplies the
    ''' size limits in MouseUp and the guard in MouseDown. m_CurrentBitmap is the source for drawing
    ''' and cropping. A failure is reported in a message box and the form stays open.
    ''' </summary>
    Private Sub PrintScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PictureBox1.Image = oBackground
            m_OriginalBitmap = New Bitmap(oBackground)
            m_CurrentBitmap = New Bitmap(oBackground)
            assign_language()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Sets menu and caption texts from the language code. Only "CHI" also sets the Edit, Reset,
    ''' Copy and Paste items; every other listed code sets the English texts. A code not listed here
    ''' leaves all the texts from the resources unchanged.
    ''' </summary>
    Private Sub assign_language()
        Select Case language

            Case ""

                SaveAsToolStripMenuItem.Text = "Save As"
                ExitToolStripMenuItem.Text = "Exit"
                FileToolStripMenuItem.Text = "File"

                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Print Screen"

            Case "GER"

                SaveAsToolStripMenuItem.Text = "Save As"
                ExitToolStripMenuItem.Text = "Exit"
                FileToolStripMenuItem.Text = "File"

                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Print Screen"

            Case "JAP"

                SaveAsToolStripMenuItem.Text = "Save As"
                ExitToolStripMenuItem.Text = "Exit"
                FileToolStripMenuItem.Text = "File"

                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Print Screen"

            Case "CHI"
                SaveAsToolStripMenuItem.Text = "储存于"
                ExitToolStripMenuItem.Text = "退出"
                FileToolStripMenuItem.Text = "档案"
                EditToolStripMenuItem.Text = "图像"
                ResetToolStripMenuItem.Text = "重设"
                CopyToolStripMenuItem.Text = "抄入"
                PasteToolStripMenuItem.Text = "张贴"
                Me.Text = "Matrix+ TRIZ矛盾解决方案软件"

            Case "TUR"

                SaveAsToolStripMenuItem.Text = "Save As"
                ExitToolStripMenuItem.Text = "Exit"
                FileToolStripMenuItem.Text = "File"

                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Print Screen"

            Case "SPA"

                SaveAsToolStripMenuItem.Text = "Save As"
                ExitToolStripMenuItem.Text = "Exit"
                FileToolStripMenuItem.Text = "File"

                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Print Screen"

            Case "MX"

                SaveAsToolStripMenuItem.Text = "Save As"
                ExitToolStripMenuItem.Text = "Exit"
                FileToolStripMenuItem.Text = "File"

                Me.Text = "Matrix+ TRIZ Conflict Resolution Software: Print Screen"

        End Select
    End Sub

    ''' <summary>
    ''' Shared by the menu bar and context menu Exit items. It closes Form.ActiveForm, the
    ''' application's active form at the moment of the click, rather than referring to Me.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ExitToolStripMenuItem1.Click
        Try
            ActiveForm.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Saves whatever PictureBox1 shows at the moment of the click. After a drag this is
    ''' m_TempBitmap, which includes the yellow outline. After Reset it is oBackground.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click, SaveAsToolStripMenuItem1.Click
        Dim saveFileDialog1 As New SaveFileDialog
        Try
            saveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            saveFileDialog1.Filter = "JPEG Images (*.jpg,*.jpeg)|*.jpg;*.jpeg|Gif Images (*.gif)|*.gif|Bitmaps (*.bmp)|*.bmp"
            saveFileDialog1.FilterIndex = 1
            saveFileDialog1.RestoreDirectory = True

            If saveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The format depends only on the end of the name. The JPEG check ignores case and
                ' the GIF check is case-sensitive. "a.jpg" or "a.JPEG" is saved as JPEG, "a.gif" as
                ' GIF, and any other name, such as "a.bmp", is written as BMP.
                If saveFileDialog1.FileName.ToLower().EndsWith("jpg") OrElse saveFileDialog1.FileName.ToLower().EndsWith("jpeg") Then
                    Me.PictureBox1.Image.Save(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                ElseIf saveFileDialog1.FileName.EndsWith("gif") Then
                    Me.PictureBox1.Image.Save(saveFileDialog1.FileName, Drawing.Imaging.ImageFormat.Gif)
                Else
                    Me.PictureBox1.Image.Save(saveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix")
        End Try
    End Sub

    ''' <summary>
    ''' A left press starts a selection and a right press opens the context menu. Other buttons are
    ''' ignored.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Try
                    ' There is nothing to select from if Load failed before the copies were made.
                    If m_OriginalBitmap Is Nothing Then Exit Sub

                    ' Start selecting a new area.
                    m_SelectingArea = True
                    m_X1 = e.X
                    m_X2 = e.X
                    m_Y1 = e.Y
                    m_Y2 = e.Y

                    ' Release the objects from the previous selection.
                    Dim old_temp As Bitmap = m_TempBitmap
                    If m_Gr IsNot Nothing Then m_Gr.Dispose()
                    If m_Pen IsNot Nothing Then m_Pen.Dispose()

                    ' Create the temporary bitmap.
                    m_TempBitmap = New Bitmap(m_CurrentBitmap)
                    m_Gr = Graphics.FromImage(m_TempBitmap)
                    m_Pen = New Pen(Color.Yellow, 2.5)
                    m_Pen.DashStyle = Drawing2D.DashStyle.Solid
                    If old_temp IsNot Nothing Then
                        If PictureBox1.Image Is old_temp Then PictureBox1.Image = m_TempBitmap
                        old_temp.Dispose()
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
                End Try

            Case Windows.Forms.MouseButtons.Right
                Me.ContextMenuStrip1.Show(New Point(e.X, e.Y))
        End Select
    End Sub

    ''' <summary>
    ''' The tooltip is set again on every hover from the current language. A code not listed here
    ''' keeps whatever text was set before.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        Try
            Select Case language
                Case ""
                    ToolTip1.SetToolTip(PictureBox1, "mouse left click to highlight the region,mouse right click to perform copy，reset, exit function")
                Case "GER"
                    ToolTip1.SetToolTip(PictureBox1, "mouse left click to highlight the region,mouse right click to perform copy，reset, exit function")
                Case "JAP"
                    ToolTip1.SetToolTip(PictureBox1, "mouse left click to highlight the region,mouse right click to perform copy，reset, exit function")
                Case "CHI"
                    ToolTip1.SetToolTip(Me.PictureBox1, "点击滑鼠左键勾画出你要的区域，点击滑鼠右键以执行抄入，重设和退出功能")
                Case "TUR"
                    ToolTip1.SetToolTip(PictureBox1, "mouse left click to highlight the region,mouse right click to perform copy，reset, exit function")
                Case "SPA"
                    ToolTip1.SetToolTip(Me.PictureBox1, "Clic izquierdo para resaltar la región, clic derecho para realizar  copia, pegar, reinicializar, guardar como y salida")
                Case "MX"
                    ToolTip1.SetToolTip(PictureBox1, "mouse left click to highlight the region,mouse right click to perform copy，reset, exit function")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' This only acts between a left MouseDown and the next MouseUp, because m_SelectingArea gates
    ''' it. It redraws the unmarked bitmap over the temporary one before drawing the rectangle,
    ''' which erases the outline from the previous move.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Try
            If Not m_SelectingArea Then Exit Sub

            ' Save the new point.
            m_X2 = e.X
            m_Y2 = e.Y

            ' Draw the result onto the temporary bitmap.
            m_Gr.DrawImage(m_CurrentBitmap, 0, 0)
            ' Min and Abs let the drag go in any direction. For example, an anchor of (50,40) and
            ' a cursor at (20,90) give a rectangle at (20,40) that is 30 wide and 50 high.
            m_Gr.DrawRectangle(m_Pen, Math.Min(m_X1, m_X2), Math.Min(m_Y1, m_Y2), Math.Abs(m_X1 - m_X2), Math.Abs(m_Y1 - m_Y2))

            ' Display the result.
            PictureBox1.Image = m_TempBitmap
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Ends the drag and crops the selected area. Only the release point is clamped; the anchor
    ''' always lies inside the PictureBox because it came from a click there.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        Try
            If Not m_SelectingArea Then Exit Sub

            ' Finish selecting.
            m_SelectingArea = False
            Dim x As Integer
            ' Limit X to the bitmap's size.
            x = e.X
            If x < 0 Then x = 0
            ' This keeps x inside the image's columns. For example, on a 1920-pixel-wide image a
            ' release at x=2000 becomes 1919, and a release at x=-15 becomes 0.
            If x > m_OriginalBitmap.Width - 1 Then x = m_OriginalBitmap.Width - 1
            m_X2 = x

            ' Limit Y to the bitmap's size.
            Dim y As Integer
            y = e.Y
            If y < 0 Then y = 0
            If y > m_OriginalBitmap.Height - 1 Then y = m_OriginalBitmap.Height - 1
            m_Y2 = y

            ' Get a Rectangle for the result.
            Dim dest_rect As New Rectangle( _
                Math.Min(m_X1, m_X2), _
                Math.Min(m_Y1, m_Y2), _
                Math.Abs(m_X1 - m_X2), _
                Math.Abs(m_Y1 - m_Y2))
            ' A click without a drag makes a rectangle of zero width and height, and nothing is
            ' copied.
            If dest_rect.Width = 0 OrElse dest_rect.Height = 0 Then Exit Sub

            Dim bm_copy As Bitmap
            ' The pixels are copied from m_CurrentBitmap, so the yellow outline shown on screen is
            ' not part of the copy.
            bm_copy = m_CurrentBitmap.Clone(dest_rect, m_CurrentBitmap.PixelFormat)
            picCopy.Image = bm_copy

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Shared with the context item ToolStripMenuItem3. It shows oBackground again and clears the
    ''' crop, so Copy falls back to the displayed image. m_CurrentBitmap is not changed, so later
    ''' drags still crop from it.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click, ToolStripMenuItem3.Click
        PictureBox1.Image = oBackground
        picCopy.Image = Nothing
    End Sub

    ''' <summary>
    ''' Copies the last crop. If there is none, a copy of the displayed image is stored in picCopy
    ''' first, and later Copy and Paste use that image until the next crop or Reset. The True argument keeps
    ''' the data on the clipboard after the application exits.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click, ToolStripMenuItem1.Click
        Try
            If picCopy.Image Is Nothing Then
                picCopy.Image = New Bitmap(Me.PictureBox1.Image)
                Clipboard.SetDataObject(Me.picCopy.Image, True)
            Else
                Clipboard.SetDataObject(Me.picCopy.Image, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless the clipboard holds a Bitmap. It draws the clipboard image at the
    ''' top-left of picCopy's image, in place, and then displays that image; without a crop,
    ''' picCopy first gets a copy of the displayed image. Parts of a larger
    ''' pasted image that fall outside the target are cut off, and a smaller one leaves the rest of
    ''' the target visible.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click, ToolStripMenuItem2.Click
        Dim bm As Bitmap
        Dim g_g As Graphics
        Dim DataObj As IDataObject
        Try
            DataObj = Clipboard.GetDataObject
            If DataObj.GetDataPresent(GetType(Bitmap)) Then
                If picCopy.Image Is Nothing Then picCopy.Image = New Bitmap(PictureBox1.Image)
                bm = CType(picCopy.Image, Bitmap)
                g_g = Graphics.FromImage(bm)
                g_g.DrawImage(CType(DataObj.GetData(GetType(Bitmap)), Bitmap), 0, 0)
                g_g.Dispose()
                PictureBox1.Image = bm
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
   
End Class
