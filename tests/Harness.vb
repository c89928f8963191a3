Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own forms on one UI thread, as the program does, in the program's folder
''' (this output folder), and answers the modal message and input boxes the code opens.
''' </summary>
Friend Module Harness
    Public ReadOnly Folder As String = Application.StartupPath
    ''' <summary>Text of every box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Replies for the next boxes: a button caption (OK, Cancel, Yes, No) or an input box's text.</summary>
    Private ReadOnly Replies As New Queue(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private UiForm As Form

    Public ReadOnly Property Forms As 桌面备忘录.My.MyProject.MyForms
        Get
            Return 桌面备忘录.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As 桌面备忘录.My.MySettings
        Get
            Return 桌面备忘录.My.MySettings.Default
        End Get
    End Property

    Private Sub StartUi()
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     UiForm = New Form
                                     Dim handle As IntPtr = UiForm.Handle
                                     Dim poll As New Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler poll.Tick, AddressOf AnswerBoxes
                                     poll.Start()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            FreshForms()
                                                            UiForm.Invoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                            thread.Join(5000)
                                                        End Sub
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Ui(ByVal action As Action)
        If UiForm Is Nothing Then StartUi()
        Dim failure As Exception = Nothing
        UiForm.Invoke(New MethodInvoker(Sub()
                                            Try
                                                action()
                                            Catch ex As Exception
                                                failure = ex
                                            End Try
                                        End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Public Sub Reply(ByVal ParamArray answers() As String)
        SyncLock Replies
            For Each answer As String In answers
                Replies.Enqueue(answer)
            Next
        End SyncLock
    End Sub

    Private Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        ' A dialog component shows the same form again next time.
        Answered.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim buttons = box.Controls.OfType(Of Button)().ToList()
            Dim input = box.Controls.OfType(Of TextBox)().FirstOrDefault()
            Dim isMessage As Boolean = box.GetType().Name = "MessageBoxForm"
            Dim isFileDialog As Boolean = box.GetType().Name = "DialogForm"
            Dim isError As Boolean = TypeOf box Is ThreadExceptionDialog
            If Not isMessage AndAlso Not isFileDialog AndAlso Not isError AndAlso Not (box.GetType() Is GetType(Form) AndAlso input IsNot Nothing) Then Continue For
            If Not Answered.Add(box) Then Continue For
            Dim answer As String = Nothing
            SyncLock Replies
                If Replies.Count > 0 Then answer = Replies.Dequeue()
            End SyncLock
            If isFileDialog Then
                ' A reply with a path is typed as the file name and confirmed; any other reply is a button.
                Messages.Add(box.Text)
                If answer IsNot Nothing AndAlso answer.Contains("/") Then
                    box.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = answer
                    Click(buttons.First(Function(b) b.Text = "Save" OrElse b.Text = "Open"))
                Else
                    Click(buttons.First(Function(b) b.Text = If(answer, "Cancel")))
                End If
            ElseIf isError Then
                ' The unhandled-exception dialog: its message, then Ignore (go on) unless told to Abort.
                Messages.Add(box.Controls.OfType(Of Label)().First(Function(l) l.Name = "labelException").Text)
                Click(buttons.First(Function(b) b.Text = If(answer, "&Ignore")))
            ElseIf isMessage Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                Click(If(buttons.FirstOrDefault(Function(b) b.Text = answer), buttons.First()))
            Else
                Messages.Add(box.Controls.OfType(Of Label)().First().Text)
                If answer = "Cancel" Then
                    Click(buttons.First(Function(b) b.Text = "Cancel"))
                Else
                    If answer IsNot Nothing Then input.Text = answer
                    Click(buttons.First(Function(b) b.Text = "OK"))
                End If
            End If
        Next
    End Sub

    ''' <summary>Clicks after the poll returns, so a box that the click opens is answered too.</summary>
    Private Sub Click(ByVal button As Button)
        button.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
    End Sub

    ''' <summary>Lets the UI thread handle its messages and timers for a while.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Ui(Sub() Application.DoEvents())
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' A first start: no forms, a new worklog.mdb from the program's schema, no files under set\,
    ''' no auto-add marks, settings at their defaults with the first-run note already given.
    ''' </summary>
    Public Sub FreshProgram(Optional ByVal firstRun As Boolean = False)
        FreshForms()
        SyncLock Replies
            Replies.Clear()
        End SyncLock
        Messages.Clear()
        For Each name As String In New String() {"set", "worklog.mdb", "autoadd.txt", "riadd", "xingqiadd", "yueadd", "autosave.ccj", "desktop.log"}
            Dim path As String = IO.Path.Combine(Folder, name)
            If IO.Directory.Exists(path) Then IO.Directory.Delete(path, True)
            If IO.File.Exists(path) Then IO.File.Delete(path)
        Next
        Sql(IO.File.ReadAllText(IO.Path.Combine(Folder, "worklog.sql")))
        ' No stored settings, as on a machine where the program never ran.
        Dim files = GetType(Configuration.LocalFileSettingsProvider).Assembly.GetType("System.Configuration.CustomizableFileSettingsProvider")
        Dim stored As String = files.GetProperty("UserLocalFullPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        If IO.File.Exists(stored) Then IO.File.Delete(stored)
        Settings.Reload()
        If Not firstRun Then
            Settings.First = False
            Settings.PathAutoSave = IO.Path.Combine(Folder, "autosave.ccj")
        End If
    End Sub

    ''' <summary>Disposes every form, as a new start of the program finds them.</summary>
    Public Sub FreshForms()
        Ui(Sub()
               Dim forms = Harness.Forms
               For Each p In forms.GetType().GetProperties()
                   If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(forms, Nothing, Nothing)
               Next
               桌面备忘录.Module1.Selected = 0
               桌面备忘录.Module1.GongZuoShijian = 0
           End Sub)
    End Sub

    ''' <summary>Runs SQL on worklog.mdb beside the program and returns what it selects.</summary>
    Public Function Sql(ByVal text As String) As DataTable
        Dim table As New DataTable
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "worklog.mdb"))
            connection.Open()
            Using command As New SqliteCommand(text, connection)
                table.Load(command.ExecuteReader())
            End Using
        End Using
        Return table
    End Function

    ''' <summary>Makes every later update of a worklog row fail, as a locked database does.</summary>
    Public Sub RefuseUpdates()
        Sql("CREATE TRIGGER locked BEFORE UPDATE ON worklog BEGIN SELECT RAISE(ABORT, 'database is locked'); END")
    End Sub

    ''' <summary>What the desktop's stand-in was handed to open, a line each.</summary>
    Public Function DesktopLog() As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(Folder, "desktop.log"))
    End Function

    Public Sub AddMemo(ByVal number As Integer, ByVal content As String, ByVal finished As String)
        Sql("INSERT INTO worklog (工作内容, 编号, 时间, 完成状态, 备注, 紧急) VALUES ('" & content & "', " & number & ", '2026-01-0" & number & " 10:00:00', '" & finished & "', '', 0)")
    End Sub
End Module

Friend Module UserInput
    ''' <summary>One tick of the main window's Timer1, as its Tick event runs it.</summary>
    Public Sub Tick()
        GetType(桌面备忘录.Formmini).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.Formmini, {Forms.Formmini.Timer1, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A window message to a control, handled as the window system delivers it (an error that leaves
    ''' a handler goes to Application.ThreadException): a mouse message (buttons held, at x, y) or a
    ''' typed character.
    ''' </summary>
    Public Sub Send(ByVal control As Control, ByVal windowMessage As Integer, ByVal wParam As Integer, Optional ByVal x As Integer = 5, Optional ByVal y As Integer = 5)
        Dim deliver As Reflection.MethodInfo = GetType(NativeWindow).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        deliver.Invoke(Nothing, {control.Handle, [Enum].ToObject(deliver.GetParameters()(1).ParameterType, windowMessage), New IntPtr(wParam), New IntPtr(y << 16 Or x)})
        Application.DoEvents()
    End Sub

    ''' <summary>The right button pressed on a row's content cell of a grid.</summary>
    Public Sub RightPressOnCell(ByVal grid As DataGridView, ByVal row As Integer)
        Dim cell As Rectangle = grid.GetCellDisplayRectangle(grid.Columns("dgneirong").Index, row, False)
        Send(grid, &H204, 2, cell.X + 5, cell.Y + 5)
    End Sub

    ''' <summary>A left click into a tool strip's text box, then the text typed.</summary>
    Public Sub ClickAndType(ByVal box As ToolStripTextBox, ByVal text As String)
        Send(box.Control, &H201, 1)
        Send(box.Control, &H202, 0)
        For Each character As Char In text
            Send(box.Control, &H102, AscW(character))
        Next
    End Sub

    ''' <summary>A mouse click on a control without PerformClick (a check box toggles first, as it does for the user).</summary>
    Public Sub UserClick(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
