' Shows memo rows from the worklog table in a small window at the right edge of the screen, with a
' tray icon and no taskbar button. Load reads flags from marker files in the "set" folder, runs
' AutoAdd, then GengXin. After that Timer1_Tick drives everything: it checks for a day change,
' re-shows the window after it has been hidden a set time, runs a work/rest cycle, slides the
' window in and out at the edge, and calls CheckTixing for reminders. The cycle counters
' GongZuoShijian and XiuXiShijian count one per tick and are compared with minutes times 60. The
' tray menu handlers reset or set these same counters.
Partial Public Class Formmini
    Inherits System.Windows.Forms.Form

    Public Function CheckNew() As Boolean

        ' It assigns no result, so callers get the default False.
        Process.Start("http://blog.example/memo/update.html")
    End Function

    ''' <summary>
    ''' Writes pending grid edits back to the database, reloads the grid through FillByNnFinished,
    ''' then colours the urgent rows. A failed reload caused by missing columns triggers an in-place
    ''' schema upgrade, after which the reload is tried once more.
    ''' </summary>
    Sub GengXin()
        Try
            Me.Validate()
            ' Mono's Validate leaves the list's edit open (.NET's ends it); LeaveControl keeps the focus.
            WorklogDG.EndEdit(DataGridViewDataErrorContexts.LeaveControl)
            Me.WorklogBindingSource.EndEdit()
            ' The adapter sends each added, changed or deleted row of the worklog DataTable
            ' through its insert, update or delete command.
            Me.WorklogTableAdapter.Update(Me.WorkLogDataSet.worklog)
        Catch ex As Exception
            ' Old databases are detected by the exact text of the Jet error raised when a query
            ' names a column the table lacks. Any other failure is shown, and the list is not
            ' refilled, so its unsaved edits stay for the next save.
            If ex.Message = "至少一个参数没有被指定值。" Then
                MsgBox("OK")
            Else
                MsgBox(ex.Message)
                Exit Sub
            End If
        End Try
        Try
            ' Refilling replaces the grid's rows with this query's result. The Catch below treats
            ' the missing-column message as the sign that the table still has its older layout.
            Me.WorklogTableAdapter.FillByNnFinished(Me.WorkLogDataSet.worklog)
        Catch ex As Exception
            If ex.Message = "至少一个参数没有被指定值。" Then
                MsgBox("您的数据库需要升级，点""确定""继续")
                ' The connection string names worklog.mdb without a folder, so the file is found
                ' relative to the current directory; it is pointed at the program's folder first.
                My.Computer.FileSystem.CurrentDirectory = Application.StartupPath
                Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=worklog.mdb")
                cnn.Open()
                Dim strSql As String
                Dim cmd As OleDb.OleDbCommand
                ' All three columns are added on one open connection before it is closed. The
                ' retry below then runs the same query against the widened table.
                strSql = "alter table worklog add column 紧急 bit"
                cmd = New OleDb.OleDbCommand(strSql, cnn)
                cmd.ExecuteNonQuery()
                strSql = "alter table worklog add column 备注2 char(50)"
                cmd = New OleDb.OleDbCommand(strSql, cnn)
                cmd.ExecuteNonQuery()
                strSql = "alter table worklog add column 备注3 char(50)"
                cmd = New OleDb.OleDbCommand(strSql, cnn)
                cmd.ExecuteNonQuery()
                cnn.Close()
                MsgBox("数据库升级成功!")
                Me.WorklogTableAdapter.FillByNnFinished(Me.WorkLogDataSet.worklog)
            Else
                MsgBox("数据访问错误！请联系作者。")

            End If

        End Try


        Dim i As Short
        ' Only rows whose dgjinji cell is True get a background colour; no other row's style is
        ' changed here.
        For i = 0 To WorklogDG.RowCount - 1
            If WorklogDG.Rows(i).Cells("dgjinji").Value = True Then
                Debug.Print("Form_mini.JinJi=True")
                WorklogDG.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
            End If
        Next
        ' Row heights are recomputed after the reload and colouring, and clearing the selection
        ' leaves no row highlighted.
        WorklogDG.AutoResizeRows()
        WorklogDG.ClearSelection()
    End Sub

    ''' <summary>
    ''' Runs on every tick and shows a reminder box for a row when all three conditions hold: its
    ''' DgLastDate falls today, its dgtixing cell is "是", and the first eight characters of its time
    ''' of day equal those of the current time.
    ''' </summary>
    Public Sub CheckTixing()
        Dim isTixing As Boolean = False

        Dim NowD As String
        Dim LastDate As Date
        Dim LastTime As String
        Dim NowT As String

        Dim i As Short
        Dim A As String
        Dim yn As String
        Dim tixing As String
        Dim neirong As String

        Dim tongbushu As Short
        tongbushu = WorklogDG.Rows.Count

        For i = 0 To tongbushu - 1

            ' NowD is today's date as text, compared below with LastDate.Date through the
            ' language's implicit conversion.
            NowD = Now.Date


            A = WorklogDG.Rows(i).Cells("DgLastDate").Value.ToString

            neirong = WorklogDG.Rows(i).Cells("dgneirong").Value.ToString

            If Not A = "" Then
                LastDate = CDate("#" & A & "#")

                ' TimeOfDay.ToString gives "hh:mm:ss" plus a fraction when there is one, and Mid
                ' keeps the first eight characters. For example, 14:05:00.25 becomes "14:05:00",
                ' so a reminder matches only on ticks that fall within that exact second.
                LastTime = Strings.Mid(LastDate.TimeOfDay.ToString, 1, 8)

                NowT = Strings.Mid(Now.TimeOfDay.ToString, 1, 8)

            End If

            tixing = WorklogDG.Rows(i).Cells("dgtixing").Value.ToString

            ' When A is empty, the first test is already false, so a LastDate left over from an
            ' earlier row cannot trigger a reminder.
            If Not A = "" And NowD = LastDate.Date Then

                If tixing = "是" And Not LastTime = "" Then
                    If LastTime = NowT Then


                        ' The system-modal box stays above other windows, and the tick handler
                        ' waits here until the user answers.
                        yn = MsgBox("请注意！请立即完成以下备忘：" & vbNewLine & neirong & vbNewLine _
                               & "是否再次设置提醒时间？", MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal)

                        If yn = vbYes Then
                            ' From this point to the end of the method, a statement that fails is
                            ' skipped instead of raising an error.
                            On Error Resume Next
                            ' Selected takes the row's dgbianhao value before the add form opens.
                            ' A value of zero is replaced by the number of rows in the binding
                            ' source.
                            Selected = WorklogDG.Rows(i).Cells("dgbianhao").Value
                            If Selected = 0 Then
                                Selected = WorklogBindingSource.Count
                            End If

                            FormAdd.Show()
                            FormAdd.Focus()
                        End If
                    End If
                End If
                isTixing = True
            Else

            End If

        Next

    End Sub


    Private Sub Formmini_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Formmini_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Debug.Print("getFocus")
    End Sub


    Private Sub 暂停ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 暂停ToolStripMenuItem.Click
        ' CheckBoxRest gates the whole work/rest cycle in Timer1_Tick, so unchecking it stops the
        ' work count and shows only the memory figure.
        CheckBoxRest.Checked = False
    End Sub

    Private Sub 继续计时ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 继续计时ToolStripMenuItem.Click
        CheckBoxRest.Checked = True
    End Sub

    Private Sub 重新计时ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 重新计时ToolStripMenuItem.Click
        ' Zeroing both counters starts a fresh work period and clears any rest already counted.
        GongZuoShijian = 0

        XiuXiShijian = 0

    End Sub

    Private Sub 立即休息ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 立即休息ToolStripMenuItem.Click

        ' 2700 is 45 × 60. With the default 45 minutes, the counter is not yet above 2700, so the
        ' next tick raises it to 2701 and the tick after starts the rest. If m.ddt holds 30, then
        ' 2700 > 1800 and the rest starts on the next tick.
        GongZuoShijian = 2700


    End Sub

    Private Sub Buttonshi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShi.Click

        ' Once hidden, the window can come back through the reminder-interval logic in
        ' Timer1_Tick.
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub


    Private Sub Formmini_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub


    Private Sub Formmini_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Debug.Print("Enter")
    End Sub

    ''' <summary>
    ''' Loads every worklog row without a filter, then runs the daily, weekly and monthly add
    ''' routines only when autoadd.txt sits beside the program. Both callers follow this with
    ''' GengXin, which reloads the filtered view.
    ''' </summary>
    Sub AutoAdd()
        Me.WorklogTableAdapter.Fill(Me.WorkLogDataSet.worklog)
        Dim autoAddFile As String = Application.StartupPath & "\" & "autoadd.txt"
        If My.Computer.FileSystem.FileExists(autoAddFile) Then
            AutoAddRi()
            AutoAddXingQi()
            AutoAddYue()
        End If
    End Sub

    Private Sub Formmini_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The yue, xingqi and Ri tables are filled here, before AutoAdd runs further down.
        Me.YueTableAdapter.Fill(Me.WorkLogDataSet.yue)
        Me.XingqiTableAdapter.Fill(Me.WorkLogDataSet.xingqi)
        Me.RiTableAdapter.Fill(Me.WorkLogDataSet.Ri)

        Me.ShowInTaskbar = False

        Me.Icon = My.Resources.MianOK

        Me.BackColor = My.Settings.MyFormMinBackColor


        Me.WorklogTableAdapter.Fill(Me.WorkLogDataSet.worklog)
        Me.Top = 15
        ' The right edge is aligned with the primary screen's bounds; the edge-hiding logic in
        ' Timer1_Tick uses the same width.
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
        Me.BackColor = My.Settings.MyFormMinBackColor
        RenwuLan.Icon = My.Resources.MianOK

        ' RunDate records the start-up day; Timer1_Tick compares it with today to detect a date
        ' change.
        RunDate = Now.Date


        '建立set文件夹
        Dim dir As String
        dir = Application.StartupPath & "\" & "set"
        ' The set folder holds marker files. Whether a file exists, not what it contains, decides
        ' each checkbox below.
        If My.Computer.FileSystem.DirectoryExists(dir) = False Then
            My.Computer.FileSystem.CreateDirectory(dir)
        End If

        Me.Show()

        '设置
        Try
            Dim Rest As String
            Rest = Application.StartupPath & "\" & "set" & "\" & "rest"

            Dim hide As String
            hide = Application.StartupPath & "\" & "set" & "\" & "hide"

            Dim top As String
            top = Application.StartupPath & "\" & "set" & "\" & "top"

            If My.Computer.FileSystem.FileExists(Rest) Then
                CheckBoxRest.Checked = True


            Else
                CheckBoxRest.Checked = False
            End If
            If My.Computer.FileSystem.FileExists(hide) Then
                CheckBoxHide.Checked = True

            Else
                CheckBoxHide.Checked = False
            End If
            If My.Computer.FileSystem.FileExists(top) Then
                CheckBoxUp.Checked = True
            Else
                CheckBoxUp.Checked = False
            End If

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

        Me.Icon = My.Resources.MianOK


        AutoAdd()


        GengXin()

        GengXin()


        If CheckBoxUp.Checked = True Then
            Me.TopMost = True
        End If


        '居中自动隐藏菜单

        ' The click below moves the window to the place the button names and saves it, so the
        ' button first names the saved place.
        If My.Settings.FrmCenter = True Then
            ButtonPosition.Text = "中"

        ElseIf My.Settings.FrmCenter = False Then

            ButtonPosition.Text = "右"
        End If

        Call ButtonPosition_Click(Nothing, Nothing)
        '自动保存 
        Dim i As Short
        ' Steps down from the last drive until a fixed drive is found or the index reaches 0. For
        ' example, with C and D fixed and E removable (count 3), index 2 is rejected and index 1
        ' (D) is chosen. With a single drive the loop stops at index 0 after one step.
        i = My.Computer.FileSystem.Drives.Count
        Do
            i = i - 1

        Loop Until My.Computer.FileSystem.Drives(i).DriveType = IO.DriveType.Fixed Or i < 1

        If My.Settings.PathAutoSave = "" Then
            ' Filled only when empty, so it keeps the year and month of the first run. Year and
            ' month are joined without padding, so March adds a single digit.
            My.Settings.PathAutoSave = My.Computer.FileSystem.Drives(i).Name _
                                            & "备忘录自动备份" _
                                            & "\" & "备忘录自动备份" & Now.Year & Now.Month & ".ccj"

        End If
        ' Saving here keeps a backup path chosen on this run even if the first-run notice below is
        ' skipped.
        My.Settings.Save()
        '提示自动保存

        If My.Settings.First = True Then
            MsgBox("程序将自动在" & My.Settings.PathAutoSave & "处建立备份文件，每次添加新备忘保存后自动备份。" _
                   & "一旦系统重装或其它原因造成数据损坏，请尝试还原此数据。 如果想更改备份目录，请在【设置】窗口中变动。")
            ' The notice appears once; the flag is cleared and saved straight away.
            My.Settings.First = False
            My.Settings.Save()
        End If

        '多行显示
        If My.Settings.DuoHang = True Then

            ' Wrapping dgneirong only takes effect in the layout after AutoResizeRows recomputes
            ' the heights.
            WorklogDG.Columns("dgneirong").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            WorklogDG.AutoResizeRows()
        Else

            WorklogDG.Columns("dgneirong").DefaultCellStyle.WrapMode = DataGridViewTriState.False
            WorklogDG.AutoResizeRows()
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' At a date change this tick reruns AutoAdd and GengXin, the same pair that Load runs.
        If RunDate <> Now.Date Then
            Debug.Print("rundate:" & RunDate & ":nowdate" & Now.Date)

            RunDate = Now.Date
            AutoAdd()
            GengXin()
        Else

        End If


        Dim Info As String
        ' Available memory is shown in whole megabytes. For example, 3,221,225,472 bytes / 1024 /
        ' 1024 = 3072 gives "★3072M".
        Info = "★" & Int(My.Computer.Info.AvailablePhysicalMemory / 1024 / 1024) & "M"

        Shijian = Shijian + 1

        ' MyTishiShijian is in minutes, and 0 turns this re-show off. With 5, the window comes
        ' back after 300 ticks of being minimized or edge-hidden.
        If My.Settings.MyTishiShijian <> 0 Then
            If (Me.WindowState = FormWindowState.Minimized Or CheckBoxHide.Checked) Then
                If Shijian >= My.Settings.MyTishiShijian * 60 Then
                    Shijian = 0
                    Me.Show()
                    Me.WindowState = FormWindowState.Minimized
                    Me.WindowState = FormWindowState.Normal
                    ' Unchecking hide stops the edge logic below from sliding the window away
                    ' again on the next tick.
                    CheckBoxHide.Checked = False
                    Me.Left = My.Computer.Screen.Bounds.Width - Me.Width

                End If
            Else
                ' While the window is shown the count starts over, so it measures the time hidden.
                Shijian = 0
            End If
        End If

        Dim mddt As String
        mddt = Application.StartupPath & "\" & "set\m.ddt"
        Dim mins As Short

        '获得工作休息时间

        If My.Computer.FileSystem.FileExists(mddt) Then
            ' Val reads the leading number in the file; text with no leading number gives 0.
            ' Without the file the period is 45 minutes.
            mins = Val(My.Computer.FileSystem.ReadAllText(mddt))

        Else
            mins = 45
        End If

        If CheckBoxRest.Checked = True Then

            ' Fires on the single tick when the count equals one minute before the period ends,
            ' for example 2640 for 45 minutes. If a RestForce folder exists, the controls are
            ' locked instead of showing the warning.
            If GongZuoShijian = (mins - 1) * 60 Then
                Dim CanNotOption As String
                CanNotOption = Application.StartupPath & "\" & "set" & "\" & "RestForce"
                If My.Computer.FileSystem.DirectoryExists(CanNotOption) Then
                    CheckBoxRest.Enabled = False
                    RightForm.Enabled = False
                Else
                    CheckBoxRest.Enabled = True
                    With FormMsg
                        .Show()
                        .Label1.Text = "还有1分钟就要进行休息状态，请做好相应准备！"
                        .ButtonOK.Location = New Point(25, 76)
                        .ButtonRetime.Visible = True
                        .ButtonCancel.Visible = True

                    End With
                End If

            End If
            ' Once the count passes mins × 60 it stops rising, because the only increment is in
            ' the Else branch. XiuXiShijian then counts the rest on each tick until it reaches
            ' 600.
            If GongZuoShijian > mins * 60 Then


                If XiuXiShijian < 600 Then
                    FormUnFinished.Show()

                    If CheckBoxRest.Enabled = False Then
                        FormUnFinished.RighDG.Enabled = False
                    Else
                        FormUnFinished.RighDG.Enabled = True
                    End If

                    FormUnFinished.ControlBox = False

                    FormMsg.Close()

                    FormUnFinished.ProgressBar1.Visible = True

                    XiuXiShijian = XiuXiShijian + 1


                    Dim f_UnF As New Font("黑体", 20, FontStyle.Bold, GraphicsUnit.Point)

                    With FormUnFinished
                        .WindowState = FormWindowState.Maximized
                        .LabelRestTime.Left = (.Width - .LabelRestTime.Width) / 2
                        .LabelRestTime.Top = .Height - 150

                        .Font = f_UnF
                        .TopMost = True
                        .LabelRestTime.Visible = True
                        ' Rest time is shown as minutes and seconds; 125 gives Int(125/60) = 2 and
                        ' 125 Mod 60 = 5, so "2分5秒".
                        .LabelRestTime.Text = "工作时间已到，需要休息10分钟：" & Int(XiuXiShijian / 60) & "分" & XiuXiShijian Mod 60 & "秒"
                        .ProgressBar1.Left = (.Width - .ProgressBar1.Width) / 2
                        .ProgressBar1.Top = .Height - 100
                        .ProgressBar1.Minimum = 0
                        ' A maximum of 601 keeps every value this branch can set, up to 600,
                        ' inside the bar's range.
                        .ProgressBar1.Maximum = 601
                        .ProgressBar1.Value = XiuXiShijian
                        .WorkLogDG.AutoResizeRows()
                        .WorkLogDG.AutoResizeColumns()
                    End With


                    Dim CanNotOption As String
                    CanNotOption = Application.StartupPath & "\" & "set" & "\" & "RestForce"

                    If My.Computer.FileSystem.DirectoryExists(CanNotOption) Then
                        CheckBoxRest.Enabled = False
                        RightForm.Enabled = False


                    End If


                Else
                    ' At 600 ticks of rest both counters return to zero and the rest screen is
                    ' closed, so the next tick starts a new work period.
                    GongZuoShijian = 0
                    XiuXiShijian = 0
                    FormUnFinished.ProgressBar1.Visible = False
                    FormUnFinished.LabelRestTime.Visible = False
                    ' The timer is stopped while the sound plays five times synchronously and a
                    ' modal box waits for the user. This keeps ticks from running the rest logic
                    ' again before it is turned back on below.
                    Timer1.Enabled = False

                    FormUnFinished.Close()


                    RightForm.Enabled = True
                    CheckBoxRest.Enabled = True

                    My.Computer.Audio.Play(My.Resources.Getup, AudioPlayMode.WaitToComplete)
                    My.Computer.Audio.Play(My.Resources.Getup, AudioPlayMode.WaitToComplete)
                    My.Computer.Audio.Play(My.Resources.Getup, AudioPlayMode.WaitToComplete)
                    My.Computer.Audio.Play(My.Resources.Getup, AudioPlayMode.WaitToComplete)
                    My.Computer.Audio.Play(My.Resources.Getup, AudioPlayMode.WaitToComplete)
                    MsgBox("休息时间已到，你可以安心工作了！", MsgBoxStyle.SystemModal)
                    Timer1.Enabled = True

                End If

            Else
                GongZuoShijian = GongZuoShijian + 1


                ' The seconds part is not padded; a count of 125 shows as "2:5" followed by the
                ' memory text.
                LabelInfo.Text = Int(GongZuoShijian / 60) & ":" & GongZuoShijian Mod 60 & Info
            End If
        Else
            LabelInfo.Text = Info
        End If

        Dim pos As Point
        pos = MousePosition
        If CheckBoxHide.Checked = True Then
            ' When the mouse is left of the window's column or below its bottom, the window slides
            ' off, leaving 5 pixels. When the mouse is in the rightmost 5 pixels and above the
            ' bottom, the window slides back.
            If pos.X < My.Computer.Screen.Bounds.Width - Me.Width Or pos.Y > Me.Height + Me.Top Then


                Me.Left = My.Computer.Screen.Bounds.Width - 5
            ElseIf pos.X > My.Computer.Screen.Bounds.Width - 5 And pos.Y < Me.Height + Me.Top Then

                Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
                Me.Focus()

            End If
        End If

        Dim centredFont As Font
        Dim dockedFont As Font

        ' The font is set again on every tick from FrmCenter. Both branches also store MyAutoHang
        ' as False.
        If My.Settings.FrmCenter Then

            centredFont = New Font("宋体", 12)
            WorklogDG.Font = centredFont
            My.Settings.MyAutoHang = False
            My.Settings.Save()


        Else

            dockedFont = New Font("宋体", 9)
            WorklogDG.Font = dockedFont
            My.Settings.MyAutoHang = False
            My.Settings.Save()
            Me.Top = 20
            Me.Width = 206

        End If


        Dim xinqi As String = ""

        ' With Monday as the first day, Weekday returns 1 to 7; subtracting 1 gives 0 for Monday
        ' through 6 for Sunday.
        Select Case Weekday(Now, FirstDayOfWeek.Monday) - 1


            Case 0
                xinqi = "星期一"
            Case 1
                xinqi = "星期二"
            Case 2
                xinqi = "星期三"
            Case 3
                xinqi = "星期四"
            Case 4
                xinqi = "星期五"
            Case 5
                xinqi = "星期六"
            Case 6
                xinqi = "星期日"


        End Select

        RenwuLan.Text = Now.Date & xinqi & "-桌面备忘录"
        ' ToJinji counts ticks and goes back to 0 on each multiple of 60.
        ToJinji = ToJinji + 1
        If ToJinji Mod 60 = 0 Then
            ToJinji = 0

        End If

        If My.Settings.MyAutoHang Then
            Dim HI As Short
            HI = WorklogDG.RowCount
            Me.Height = 105 + HI * 20
        End If
        ' The reminder scan runs last, after the grid may have been reloaded by the date check
        ' earlier in this tick.
        CheckTixing()
    End Sub

    Private Sub FontDialog1_Apply(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontDialog1.Apply

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
