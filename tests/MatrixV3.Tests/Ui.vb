Imports System.Reflection

''' <summary>
''' The main window as the program opens it once the licence check has passed: FrmActivation leaves
''' lock False and LoadCheck True behind an accepted unlock code and a chosen language.
''' </summary>
Friend Module App
    Private window As frmMain
    Private marshal As Control
    Private windowThread As Threading.Thread

    ''' <summary>
    ''' Runs a test on the one thread that makes and drives all the program's windows, as the
    ''' program has one window thread; a failure is thrown again on the test's own thread.
    ''' </summary>
    Public Sub OnUi(ByVal body As Action)
        If marshal Is Nothing Then
            Dim ready As New Threading.ManualResetEvent(False)
            windowThread = New Threading.Thread(
                Sub()
                    marshal = New Control()
                    marshal.CreateControl()
                    ready.Set()
                    Application.Run()
                End Sub)
            windowThread.SetApartmentState(Threading.ApartmentState.STA)
            windowThread.IsBackground = True
            windowThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        marshal.Invoke(New MethodInvoker(
            Sub()
                Try
                    If window IsNot Nothing Then Restore()
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Ends the window thread before the runner ends, so that nothing is left to close at process
    ''' exit: the open windows are disposed, which asks nothing, and the thread leaves its message loop.
    ''' </summary>
    Public Sub Quit()
        If marshal Is Nothing Then Return
        marshal.Invoke(New MethodInvoker(
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    open.Dispose()
                Next
                window = Nothing
                Application.ExitThread()
            End Sub))
        windowThread.Join()
        marshal = Nothing
    End Sub

    Public ReadOnly Property Main As frmMain
        Get
            If window Is Nothing Then
                lock = False
                LoadCheck = True
                window = Matrix_V3.My.MyProject.Forms.frmMain
                window.Show()
                Application.DoEvents()
            End If
            Return window
        End Get
    End Property

    ''' <summary>Puts the main window back as it opens: English, the technical domain on both pages, nothing selected.</summary>
    Private Sub Restore()
        If language <> "" Then window.MnuItemEnglish.PerformClick()
        window.Tab2.SelectedIndex = 1
        Application.DoEvents()
        window.rdoWizTech.PerformClick()
        window.Tab2.SelectedIndex = 0
        Application.DoEvents()
        window.rdoTechnical.PerformClick()
    End Sub

    ''' <summary>Raises one of a control's events, such as "OnMouseHover", the way the window system does.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Lets the window system work until the condition holds, five seconds at the most.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(5)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Brings a window to the front and waits until the window manager has made it the active one.</summary>
    Public Sub Activated(ByVal window As Form)
        window.Activate()
        WaitFor(Function() Form.ActiveForm Is window)
    End Sub

    Public Function Texts(ByVal list As ListBox) As List(Of String)
        Return list.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToList()
    End Function

    ''' <summary>Selects the listed items, and only them.</summary>
    Public Sub SelectItems(ByVal list As ListBox, ParamArray items() As String)
        list.ClearSelected()
        For Each item As String In items
            list.SelectedIndex = list.Items.IndexOf(item)
        Next
    End Sub
End Module

''' <summary>The tests that drive windows share the one window thread, which ends when they are all done.</summary>
<CollectionDefinition("Window thread")>
Public Class WindowThread
    Implements ICollectionFixture(Of WindowThread), IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
    End Sub
End Class

''' <summary>
''' Answers the modal windows the program opens while a test runs, from a timer on the test's
''' thread: message boxes get Reply (or OK), file dialogs get FileName (or Cancel, as other common
''' dialogs do), and a window of a type in
''' OnShown is handed to its action, which runs in that window's message loop. The texts of the message boxes are kept in Messages.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly OnShown As New Dictionary(Of Type, Action(Of Form))
    Public Reply As DialogResult = DialogResult.No
    Public FileName As String
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents poll As New Timer With {.Interval = 100}

    Public Sub New()
        poll.Start()
    End Sub

    Private Sub poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles poll.Tick
        For Each shown As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not shown.Visible OrElse handled.Contains(shown) Then Continue For
            Dim kind As Type = shown.GetType()
            If kind.Name = "MessageBoxForm" Then
                handled.Add(shown)
                Messages.Add(CStr(Field(shown, "msgbox_text")))
                Dim buttons As MessageBoxButtons = CType(Field(shown, "msgbox_buttons"), MessageBoxButtons)
                shown.DialogResult = If(buttons = MessageBoxButtons.OK, DialogResult.OK, Reply)
            ElseIf OnShown.ContainsKey(kind) Then
                handled.Add(shown)
                Dim act As Action(Of Form) = OnShown(kind)
                shown.BeginInvoke(New MethodInvoker(Sub() act(shown)))
            ElseIf kind.Name = "DialogForm" Then
                handled.Add(shown)
                Dim parts As Tuple(Of ComboBox, Button) = FileDialogParts(shown)
                If FileName Is Nothing OrElse parts Is Nothing Then
                    shown.DialogResult = DialogResult.Cancel
                Else
                    parts.Item1.Text = FileName
                    shown.BeginInvoke(New MethodInvoker(AddressOf parts.Item2.PerformClick))
                End If
            End If
        Next
    End Sub

    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    ''' <summary>The file name box and the Open / Save button of a file dialog's window.</summary>
    Private Shared Function FileDialogParts(ByVal shown As Form) As Tuple(Of ComboBox, Button)
        Dim all As New List(Of Control)
        Dim pending As New Stack(Of Control)({shown})
        While pending.Count > 0
            For Each child As Control In pending.Pop().Controls
                all.Add(child)
                pending.Push(child)
            Next
        End While
        Dim box As ComboBox = all.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
        Dim confirm As Button = all.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open")
        If box Is Nothing OrElse confirm Is Nothing Then Return Nothing
        Return Tuple.Create(box, confirm)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Dispose()
    End Sub
End Class

''' <summary>Reads the shipped database beside the tests, to know what the rankings must show.</summary>
Friend Module Db
    Public Function Value(ByVal sql As String) As String
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", "matrixPlusDotNetDB.mdb"))
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Using
    End Function

    Public Function Cell(ByVal cellNo As String, Optional ByVal column As String = "Principle") As String
        Return Value("SELECT " & column & " FROM Matrix WHERE CellNo='" & cellNo & "'")
    End Function
End Module
