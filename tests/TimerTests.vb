''' <summary>The rest timer and its controls, the deadline reminder and the window.</summary>
Public Class TimerTests

    ''' <summary>
    ''' This is the same set/m.ddt file that holds the work length in minutes, read and written as
    ''' text.
    ''' </summary>
    Private ReadOnly Property WorkMinutesFile As String
        Get
            Return IO.Path.Combine(Folder, "set", "m.ddt")
        End Get
    End Property

    <Fact>
    Public Sub RestTimerWarnsThenRestsThenCallsBackToWork()
        FreshProgram()
        AddMemo(1, "未完成", "否")
        Ui(Sub()
               Dim main = Forms.Formmini
               main.Show()
               main.Timer1.Enabled = False
               UserClick(main.CheckBoxRest)
               Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "set", "rest")))
               ' A work length of "2" minutes means 120 seconds. With the counter at 59, one tick
               ' makes it 60, which leaves 60 seconds and shows as "1:0".
               IO.File.WriteAllText(WorkMinutesFile, "2")
               桌面备忘录.Module1.GongZuoShijian = 59
               Tick()
               Assert.StartsWith("1:0★", main.LabelInfo.Text)
               ' The next tick falls within the final minute, so the one-minute warning appears.
               Tick()
               Assert.True(Forms.FormMsg.Visible)
               Assert.Equal("还有1分钟就要进行休息状态，请做好相应准备！", Forms.FormMsg.Label1.Text)
               桌面备忘录.Module1.GongZuoShijian = 121
               Tick()
               Dim rest = Forms.FormUnFinished
               Assert.True(rest.Visible)
               Assert.Equal(1, rest.ProgressBar1.Value)
               Assert.Equal(1, rest.WorkLogDG.Rows.Count)
               ' A rest length of 600 makes the next tick end the rest: the window hides, the
               ' counter goes back to 0 and Timer1 turns on again.
               main.XiuXiShijian = 600
               Tick()
               Assert.False(rest.Visible)
               Assert.Equal(0, 桌面备忘录.Module1.GongZuoShijian)
               Assert.True(main.Timer1.Enabled)
               ' Timer1 is switched off again so it does not keep ticking after this block.
               main.Timer1.Enabled = False
           End Sub)
        Assert.Contains("休息时间已到，你可以安心工作了！", Messages)
    End Sub

    <Fact>
    Public Sub ForcedRestLocksTheCheckboxAndTheMenu()
        FreshProgram()
        Ui(Sub()
               Dim main = Forms.Formmini
               main.Show()
               main.Timer1.Enabled = False
               main.CheckBoxRest.Checked = True
               IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "set", "RestForce"))
               桌面备忘录.Module1.GongZuoShijian = 2701
               Tick()
               Tick()
               Assert.False(main.CheckBoxRest.Enabled)
               Assert.False(main.RightForm.Enabled)
               Assert.False(Forms.FormUnFinished.RighDG.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub RestMenusPauseResumeRestartRestNowAndSetTheWorkLength()
        FreshProgram()
        Ui(Sub()
               Dim main = Forms.Formmini
               main.Show()
               main.Timer1.Enabled = False
               main.继续计时ToolStripMenuItem.PerformClick()
               Assert.True(main.CheckBoxRest.Checked)
               main.暂停计时ToolStripMenuItem.PerformClick()
               Assert.False(main.CheckBoxRest.Checked)
               main.立即休息ToolStripMenuItem1.PerformClick()
               ' "Rest now" jumps the counter straight to 2700, and "restart" below sets it back
               ' to 0.
               Assert.Equal(2700, 桌面备忘录.Module1.GongZuoShijian)
               main.重新计时ToolStripMenuItem.PerformClick()
               Assert.Equal(0, 桌面备忘录.Module1.GongZuoShijian)
               main.M60.PerformClick()
               Assert.Equal("60", IO.File.ReadAllText(WorkMinutesFile))
               Reply("30")
               main.Mx.PerformClick()
               Assert.Equal("30", IO.File.ReadAllText(WorkMinutesFile))
               ' A non-numeric answer is rejected with "数据非法！". The file keeps 30 and Mx ends up
               ' unchecked.
               Reply("半小时")
               main.Mx.PerformClick()
               Assert.Equal("30", IO.File.ReadAllText(WorkMinutesFile))
               Assert.False(main.Mx.Checked)
           End Sub)
        Assert.Contains("数据非法！", Messages)
        Ui(Sub()
               Forms.FormUnFinished.Show()
               桌面备忘录.Module1.GongZuoShijian = 3000
               ' RightDg_New hides the rest window and resets a counter of 3000 to 0.
               Forms.FormUnFinished.RightDg_New.PerformClick()
               Assert.False(Forms.FormUnFinished.Visible)
               Assert.Equal(0, 桌面备忘录.Module1.GongZuoShijian)
           End Sub)
    End Sub

    <Fact>
    Public Sub DeadlineReminderFiresAtItsSecondAndOpensTheMemo()
        FreshProgram()
        AddMemo(1, "当前的", "否")
        AddMemo(2, "要提醒的", "否")
        Dim due As Date = Now.AddSeconds(2)
        ' Setting 备注3 to '是' marks memo 2 for a reminder, and 备注2 holds its due time two seconds
        ' ahead, down to the second.
        Sql("UPDATE worklog SET 备注3 = '是', 备注2 = '" & due.ToString("yyyy-MM-dd HH:mm:ss") & "' WHERE 编号 = 2")
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.Timer1.Enabled = False
           End Sub)
        ' The "Yes" answers the reminder prompt, and this answer opens memo 2's text in the
        ' add-memo window.
        Reply("Yes")
        ' The test ticks every 200 ms until the warning appears or two seconds after the due time
        ' pass.
        Do While Now < due.AddSeconds(2) AndAlso Not Messages.Any(Function(m) m.StartsWith("请注意！"))
            Ui(AddressOf Tick)
            Threading.Thread.Sleep(200)
        Loop
        Assert.Contains(Messages, Function(m) m.StartsWith("请注意！请立即完成以下备忘：" & vbNewLine & "要提醒的"))
        Ui(Sub() Assert.Equal("要提醒的", Forms.FormAdd.TextBoxNR.Text))
    End Sub

    <Fact>
    Public Sub PositionHideAndTopAreSavedAndTheTrayBringsTheWindowBack()
        FreshProgram()
        Ui(Sub()
               Dim main = Forms.Formmini
               main.Show()
               main.Timer1.Enabled = False
               Assert.Equal("中", main.ButtonPosition.Text)
               ' Starting from "中", one click sets FrmCenter and a width of 400.
               main.ButtonPosition.PerformClick()
               Assert.True(Settings.FrmCenter)
               Assert.Equal(400, main.Width)
               UserClick(main.CheckBoxUp)
               Assert.True(main.TopMost)
               Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "set", "top")))
               main.ButtonPosition.PerformClick()
               ' Time spent shown does not count: hidden now, the window stays hidden.
               main.Shijian = Settings.MyTishiShijian * 60
               Tick()
               UserClick(main.CheckBoxHide)
               Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "set", "hide")))
               Tick()
               Assert.True(main.CheckBoxHide.Checked)
               ' With the window hidden, one more full reminder interval clears the hide box.
               main.Shijian = Settings.MyTishiShijian * 60
               Tick()
               Assert.False(main.CheckBoxHide.Checked)
               main.ButtonPosition.PerformClick()
               ' ButtonShi hides the main window, and the tray menu's CaiDanShow brings it back.
               main.ButtonShi.PerformClick()
               Assert.False(main.Visible)
               main.CaiDanShow.PerformClick()
               Assert.True(main.Visible)
               Tick()
               Assert.EndsWith("-桌面备忘录", main.RenwuLan.Text)
               main.BackColor = Color.SeaGreen
               Reply("OK")
               main.背景色ToolStripMenuItem.PerformClick()
           End Sub)
        ' The forms are rebuilt from stored settings, so position, topmost and background colour
        ' must all have been saved.
        FreshForms()
        Ui(Sub()
               Forms.Formmini.Show()
               Assert.Equal("右", Forms.Formmini.ButtonPosition.Text)
               Assert.True(Forms.Formmini.TopMost)
               Assert.Equal(Color.SeaGreen.ToArgb(), Forms.Formmini.BackColor.ToArgb())
               Forms.Formmini.Timer1.Enabled = False
           End Sub)
    End Sub
End Class
