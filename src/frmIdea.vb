Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Keeps a list of ideas in an in-memory DataTable and a matching line in ListBox1, with row n of
''' the table always at line n of the list. Adding reads the parameter lists from frmMain and passes
''' the text, an optional JPEG-encoded picture and those lists to saveDB. Clicking a line loads that
''' row back into the text box and picture box, and the save-change and delete buttons edit or
''' remove the row at the selected index. updatelistbox rebuilds every line from the table, and the
''' table can be written to a .dat file with BinaryFormatter and read back through a binder that
''' admits only a few types. One placeholder picture path marks "no image" throughout, and the form
''' hides instead of closing, so its table lasts between showings.
''' </summary>
Public Class frmIdea

#Region "Global Variables"
    ' A flag to determine whether this is the first time the user clicks the textbox (allow to enter text)
    Dim flagTextbox11st As Boolean = True

    Structure MultiFileStoreData
        Dim dataStart As Long
        Dim dataSize As Long
    End Structure

    'for saving data
    Private dt As New DataTable("Idea")

    'class level variables and objects
    Public cmd As New OleDbCommand
    Public adapter As New OleDbDataAdapter
    Public query As String
    Private idPrinciple As String
    Private tempImprovString As String
    Private tempStopString As String
    Private i As Integer

#End Region

#Region "Form Loading"
    Private Sub formManager_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing for an application exit or a Windows shutdown goes ahead; any other close is
        ' cancelled and the form is only hidden, so dt and the list keep their contents the next
        ' time it is shown.
        If e.CloseReason = CloseReason.ApplicationExitCall OrElse e.CloseReason = CloseReason.WindowsShutDown Then Return
        e.Cancel = True

        Me.Hide()

    End Sub
    Private Sub formmanager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'initialize datatable and column
            Dim column As DataColumn
            ' Every handler reads these six column names as strings, so a table loaded from a file
            ' must carry the same names.
            column = New DataColumn("id")
            column.DataType = System.Type.GetType("System.String")
            dt.Columns.Add(column)

            column = New DataColumn("desc")
            column.DataType = System.Type.GetType("System.String")
            dt.Columns.Add(column)

            column = New DataColumn("imageLoc")
            ' Holds the picture's encoded bytes, or DBNull when the idea has no picture.
            column.DataType = System.Type.GetType("System.Byte[]")
            dt.Columns.Add(column)

            column = New DataColumn("idPrincipleDT")
            column.DataType = System.Type.GetType("System.String")
            dt.Columns.Add(column)

            column = New DataColumn("improvListDT")
            column.DataType = System.Type.GetType("System.String")
            dt.Columns.Add(column)

            column = New DataColumn("stopListDT")
            column.DataType = System.Type.GetType("System.String")
            dt.Columns.Add(column)

            TextBox1.Text = "Please enter your idea here."
            ' This placeholder path is also the test that Button2 and Button3 use to decide an
            ' idea has no picture, so the string has to match exactly wherever it appears.
            PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
#End Region

#Region "Private Procedures"

    '[BUTTON] insert image
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim ofdPicture As New OpenFileDialog

        With ofdPicture
            .InitialDirectory = My.Application.Info.DirectoryPath
            .Filter = "All Image Files (*.jpg,*.gif,*.bmp,*.png)|*.jpg;*.gif;*.bmp;*.png|Jpegs (*.jpg)|*.jpg|Gifs (*.gif)|*.gif|Bitmaps (*.bmp)|*.bmp|Png (*.Png)|*.png"
            .FilterIndex = 1
            ' ImageLocation changes only when the user picks OK. On Cancel the current picture
            ' stays.
            If ofdPicture.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    PictureBox1.ImageLocation = ofdPicture.FileName
                Catch exp As Exception
                    MessageBox.Show("Failed to open casefile due to " & exp.ToString(), _
                                          "Open Failed", _
                                          MessageBoxButtons.OK, _
                                          MessageBoxIcon.Error)
                End Try

            End If
        End With

    End Sub

    '[BUTTON] ADD
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            'check suitable data structure to store idea info
            'for now, we put it stright into ListBox with different items
            If TextBox1.Text = "" Then
                MsgBox("Your Idea text box is empty.")
                Return
            End If

            Dim provListString, stopListString As String
            ' Remove(Length - 1) drops the last character, so a 6-character list shows its first
            ' 5. When a list is empty the string stays Nothing, and joining Nothing adds no text
            ' to the label.
            If frmMain.getProvList <> "" Then
                provListString = vbCrLf & "Improving Parameter: " & frmMain.getProvList.Remove(frmMain.getProvList.Length - 1)
            End If
            If frmMain.getStopList <> "" Then
                stopListString = vbCrLf & "Stopping Parameter: " & frmMain.getStopList.Remove(frmMain.getStopList.Length - 1)
            End If
            'updating list box
            ListBox1.Items.Add("Idea " & ListBox1.Items.Count + 1 & ": " & TextBox1.Text & provListString & stopListString)

            'storing all the image infos to image if idea is with image
            Dim myImage As Image
            ' A picture box still on the placeholder path means no picture was chosen, so no image
            ' bytes are stored.
            If PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg" Then
                myImage = Nothing
            Else
                myImage = PictureBox1.Image
            End If
            ' Items.Count is read after the Add, so the id is 1-based: with two ideas already
            ' listed, the new row gets "3", which matches its "Idea 3" label. The raw lists keep
            ' their last character, because every label builder strips it later.
            saveDB(ListBox1.Items.Count, TextBox1.Text, myImage, frmMain.getProvList, frmMain.getStopList)

            ' reset back original picture and text
            TextBox1.Text = "Please enter your idea here."
            PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"
            flagTextbox11st = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    'save idea file to datatable
    Sub saveDB(ByVal id As String, ByVal desc As String, ByVal myImage As Image, ByVal improvString As String, ByVal stopString As String)

        ' Adds one row to the end of dt. Because Button2 also adds a list line, each row stays at
        ' the same position as its line. If any step throws, the message is shown and no row is
        ' added.
        Try

            'this procedure will add idea image info to the data base. They are two ways to store image to database. Either store the image directly (in BLOB field, binary large database), or resize image to a smaller size before storing. For now, we store the image directly to the database. The last option is to store the location of the image. This last solution has some problems, when the datafiles are moved, names are changed. However, this last solution use less space and is convenient. If a user accidently change the location of files, or delete some files, then the location will be corrupted and the images will not be displayed.
            Dim dr As DataRow
            dr = dt.NewRow

            'add description
            dr("id") = id
            dr("desc") = desc

            Dim s As New MemoryStream()
            Dim content As Byte() = Nothing

            ' The MemoryStream will hold the image after you save it to s. Create the stream.

            If Not myImage Is Nothing Then
                ' Whatever the source format, the picture is re-encoded as JPEG, and that is the
                ' format ListBox1_Click later decodes.
                myImage.Save(s, System.Drawing.Imaging.ImageFormat.Jpeg)
                'Fill the content array with the data from the stream. 

                content = s.GetBuffer()
                dr("imageLoc") = content
            Else
                dr("imageLoc") = DBNull.Value
            End If

            dr("idPrincipleDT") = idPrinciple
            dr("improvListDT") = improvString
            dr("stopListDT") = stopString

            ' Add the row in the table.
            dt.Rows.Add(dr)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    '[textbox]
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter

        Try
            ' Clears the box on focus only while it still shows the placeholder, so text the user
            ' has typed is kept.
            If TextBox1.Text = "Please enter your idea here." Then
                TextBox1.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub
    '[LISTBOX1]
    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        ' Uses SelectedIndex directly as the row index, which only works while rows and lines stay
        ' aligned. The two parameter strings are kept in fields so Button3 can rebuild this line's
        ' label.
        Try
            Dim imageLoc As Byte()
            Dim imageStream As MemoryStream = New MemoryStream
            imageLoc = Nothing
            If ListBox1.SelectedIndex >= 0 Then
                TextBox1.Text = dt.Rows(ListBox1.SelectedIndex)("desc")
                If dt.Rows(ListBox1.SelectedIndex)("imageLoc") Is DBNull.Value Then
                    PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"
                Else
                    ' Clearing ImageLocation lets the decoded bytes show. It also makes the
                    ' location differ from the placeholder, so a later save change re-encodes this
                    ' picture instead of storing DBNull.
                    PictureBox1.ImageLocation = Nothing
                    imageLoc = dt.Rows(ListBox1.SelectedIndex)("imageLoc")
                    imageStream = New MemoryStream(imageLoc)
                    PictureBox1.Image = Image.FromStream(imageStream)
                End If
                tempImprovString = dt.Rows(ListBox1.SelectedIndex)("improvListDT")
                tempStopString = dt.Rows(ListBox1.SelectedIndex)("stopListDT")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '[BUTTON] delete
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try

            If ListBox1.Items.Count = 0 Then
                MsgBox("The Idea list is empty. There is nothing to delete.")
                Return
            End If

            If ListBox1.SelectedIndex >= 0 Then
                If MsgBox("Are you sure to delete Idea " & ListBox1.SelectedIndex + 1 & "?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Return
                End If
                Dim SelIndex As Integer = ListBox1.SelectedIndex
                ListBox1.Items.RemoveAt(SelIndex)
                ' Removing at the same index in both keeps rows and lines aligned. The renumbering
                ' loop and updatelistbox that follow then close the gap in both the ids and the
                ' labels.
                dt.Rows.RemoveAt(SelIndex)

                'update the id field of the datatable to be same as the idea no of the listbox after deleting the ListBox item 
                For i As Integer = SelIndex To ListBox1.Items.Count - 1
                    ' Example: with four rows, deleting index 1 leaves three, and rows 1 and 2 get
                    ' ids 2 and 3. The loop bound uses the list count, which equals dt.Rows.Count
                    ' after both removals.
                    dt.Rows(i)("id") = i + 1
                Next

                'update the listbox the same as the dt
                updatelistbox()
            Else
                MsgBox("Please select your idea first.") : Return
            End If

            ListBox1.ClearSelected()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '[BUTTON] save change
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try

            ' Every write below uses SelectedIndex as the row index, so nothing is done without a
            ' selection.
            If ListBox1.SelectedIndex < 0 Then
                MsgBox("Please select the idea first.") : Return
            End If

            ' Only Yes writes to the row. Either answer then falls through to reset the text box,
            ' picture and selection.
            If MsgBox("Are you sure to overwrite the current idea description and image?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                'save the image and description
                Dim imageStream As MemoryStream = New MemoryStream
                Dim imageLoc As Byte() = Nothing
                ' A placeholder picture clears the stored image to DBNull. Any other picture is
                ' re-encoded as JPEG from what the box currently shows.
                If PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg" Then
                    dt.Rows(ListBox1.SelectedIndex)("imageLoc") = DBNull.Value
                Else

                    Dim bm As Image = PictureBox1.Image
                    bm.Save(imageStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    imageLoc = imageStream.GetBuffer()
                    bm.Save(imageStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    imageLoc = imageStream.GetBuffer()

                    dt.Rows(ListBox1.SelectedIndex)("imageLoc") = imageLoc
                End If

                ' Only the description and image change here. The parameter lists stored in the
                ' row stay as they were.
                dt.Rows(ListBox1.SelectedIndex)("desc") = TextBox1.Text

                'update the listbox
                i = ListBox1.SelectedIndex
                ' The line is removed and re-inserted at the same index to refresh its label. The
                ' parameter text comes from the fields last set by ListBox1_Click or
                ' updatelistbox, not from the row.
                ListBox1.Items.RemoveAt(i)
                Dim tempImprovString2, tempStopString2 As String
                If tempImprovString <> "" Then
                    tempImprovString2 = vbCrLf & "Improving Parameter: " & tempImprovString.Remove(tempImprovString.Length - 1)
                End If
                If tempStopString <> "" Then
                    tempStopString2 = vbCrLf & "Stopping Parameter: " & tempStopString.Remove(tempStopString.Length - 1)
                End If
                ListBox1.Items.Insert(i, "Idea " & i + 1 & ": " & TextBox1.Text & tempImprovString2 & tempStopString2)

            End If
            TextBox1.Text = "Please enter your idea here."
            PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"

            ListBox1.ClearSelected()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub


    ''' <summary>
    ''' Labels are numbered by position in the table, not by its id column. As a side effect,
    ''' tempImprovString and tempStopString are left holding the last row's values.
    ''' </summary>
    Sub updatelistbox()
        'this procedure will update the listbox based on the datatable
        Try
            ListBox1.Items.Clear()
            Dim tempImprovString2, tempStopString2 As String
            For i As Integer = 0 To dt.Rows.Count - 1
                ' These are reset for each row so one idea's parameter text never carries over
                ' into the next label.
                tempImprovString2 = ""
                tempStopString2 = ""
                tempImprovString = dt.Rows(i)("improvListDT")
                tempStopString = dt.Rows(i)("stopListDT")
                Dim desc As String = dt.Rows(i)("desc")
                If tempImprovString <> "" Then
                    tempImprovString2 = vbCrLf & "Improving Parameter: " & tempImprovString.Remove(tempImprovString.Length - 1)
                End If
                If tempStopString <> "" Then
                    tempStopString2 = vbCrLf & "Stopping Parameter: " & tempStopString.Remove(tempStopString.Length - 1)
                End If
                ListBox1.Items.Add("Idea " & ListBox1.Items.Count + 1 & ": " & desc & tempImprovString2 & tempStopString2)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    'utility using

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            Dim filename As String

            Dim OSFD As SaveFileDialog = New SaveFileDialog()
            Dim path As String = ""
            filename = path
            ' The dialog starts with an empty file name and offers only .dat files. The chosen
            ' path goes straight to Serialize.
            OSFD.Filter = "DAT files (*.dat)|*.dat"
            OSFD.FileName = filename
            If OSFD.ShowDialog() = DialogResult.OK Then
                filename = OSFD.FileName
                Dim fs As FileStream = Serialize(dt, filename)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub

    Public Function Serialize(ByVal BkMk As DataTable, ByVal filename As String) As FileStream
        ' FileMode.Create replaces any existing file. BinaryFormatter writes the whole table, its
        ' columns and its rows, in one piece.
        Dim fs As FileStream = New FileStream(filename, FileMode.Create, FileAccess.Write)
        Dim formatter As BinaryFormatter = New BinaryFormatter()
        formatter.Serialize(fs, BkMk)
        fs.Close()
        Return fs
    End Function

    '[MANUBAR] load
    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        ' fs is declared outside the Try so the Finally block can close it even when Deserialize
        ' throws.
        Dim fs As FileStream = Nothing
        Dim OSFD As OpenFileDialog = New OpenFileDialog()
        Dim ds As New DataSet
        Try
            OSFD.Filter = "DAT files (*.dat)|*.dat"
            Dim filename As String
            Dim path As String = ""
            filename = path
            Dim dt2 As DataTable

            If OSFD.ShowDialog() = DialogResult.OK Then
                filename = OSFD.FileName
                fs = New FileStream(filename, FileMode.Open, FileAccess.Read)
                dt2 = Deserialize(fs)
                ' The current table is replaced by the loaded one, whose columns come from the
                ' file. An exception in Deserialize happens before this point, so the existing
                ' ideas survive a failed load.
                dt.Clear()
                dt = dt2
                updatelistbox()
                fs.Close()
                PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"
                TextBox1.Text = "Please enter your idea here."
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        Finally
            ' Closing again after the Close in the Try block does no harm, and it also covers the
            ' error path.
            If fs IsNot Nothing Then fs.Close()
        End Try

    End Sub
    Public Function Deserialize(ByVal fs As FileStream) As DataTable
        Dim formatter As BinaryFormatter = New BinaryFormatter()
        ' The binder restricts which types the file may name, so the stream can only build a
        ' DataTable and its helper types.
        formatter.Binder = New DataTableBinder()
        Return DirectCast(formatter.Deserialize(fs), DataTable)
    End Function

    'only the types that make up a saved idea table may be read back
    Private NotInheritable Class DataTableBinder
        Inherits SerializationBinder

        ''' <summary>
        ''' Called for each type named in the stream. Only DataTable, SerializationFormat and
        ''' Version resolve, whatever the assembly name says. Any other name throws, which makes
        ''' Deserialize fail and the load handler show the message.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            If typeName = GetType(DataTable).FullName Then Return GetType(DataTable)
            If typeName = GetType(System.Data.SerializationFormat).FullName Then Return GetType(System.Data.SerializationFormat)
            If typeName = GetType(Version).FullName Then Return GetType(Version)
            Throw New SerializationException("Unexpected type in idea file: " & typeName)
        End Function
    End Class

    ''' <summary>
    ''' DataTable.Clear removes the rows but keeps the columns, so ideas added afterwards still fit
    ''' the schema.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Try
            If MsgBox("Are you sure to open new Idea list without saving the previous Idea list?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Return
            End If
            TextBox1.Text = "Please enter your idea here."
            PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"
            ListBox1.Items.Clear()
            dt.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Putting back the placeholder makes the next add or save change treat the idea as having
        ' no picture.
        PictureBox1.ImageLocation = My.Application.Info.DirectoryPath & "/resource/Files/zero.jpg"
    End Sub

#End Region

#Region "Draw ListBox"

    Private Sub ListBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox1.DrawItem

        ' Items are drawn only for a real index; with no item to draw, nothing is painted.
        If e.Index > -1 Then
            ' Draw the background.
            e.DrawBackground()

            ' Draw the text.
            Dim brush As Brush
            ' A selected item gets a LightCyan fill over the default background. The text is
            ' always black.
            If (e.State And DrawItemState.Selected) Then
                e.Graphics.FillRectangle(Brushes.LightCyan, e.Bounds)
            End If

            brush = Brushes.Black

            ' Drawing into a RectangleF wraps the text inside the item's bounds, so the line
            ' breaks in a label show as separate rows.
            e.Graphics.DrawString(ListBox1.Items(e.Index), Me.Font, brush, _
                New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))

            ' Draw the focus rectangle around the selected item.
            e.DrawFocusRectangle()
        End If
    End Sub

    ''' <summary>
    ''' Raised for each item of a variable-height owner-drawn list box. It sets the height DrawItem
    ''' gets as e.Bounds.
    ''' </summary>
    Private Sub ListBox1_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles ListBox1.MeasureItem

        Dim objGraphics As System.Drawing.Graphics = e.Graphics
        ' The wrap width comes from the form's Width, not the list box's. Example: a form 500 wide
        ' with a 17-pixel scroll bar wraps at 458, and a measured height of 45.3 becomes CInt 45,
        ' giving an ItemHeight of 50.
        Dim size As SizeF = objGraphics.MeasureString( _
            ListBox1.Items(e.Index).ToString, Font, Width - 5 - _
                SystemInformation.VerticalScrollBarWidth - 20)
        e.ItemHeight = CInt(size.Height) + 5
        e.ItemWidth = CInt(size.Width) + 5
        'measure size
    End Sub

#End Region

End Class
