''' <summary>The start, and the memos in the main window, FormAdd, FormSeek and FormNeirong.</summary>
Public Class MemoTests

    <Fact>
    Public Sub StartListsOnlyUnfinishedMemosAndSetsTheBackupPathOnTheFirstRun()
        ' FreshProgram with firstRun true leaves First and PathAutoSave at their defaults. The
        ' start itself must therefore create set\, announce a backup path ending in .ccj and clear
        ' First, and the asserts below check each of these.
        FreshProgram(firstRun:=True)
        ' Only the row stored with "否" may reach the main grid, so the grid must hold exactly one
        ' row, and that row carries the first memo's content.
        AddMemo(1, "未完成的备忘", "否")
        AddMemo(2, "已完成的备忘", "是")
        Ui(Sub()
               Forms.Formmini.Show()
               Dim grid = Forms.Formmini.WorklogDG
               Assert.Equal(1, grid.Rows.Count)
               Assert.Equal("未完成的备忘", grid.Rows(0).Cells("dgneirong").Value)
           End Sub)
        Assert.True(IO.Directory.Exists(IO.Path.Combine(Folder, "set")))
        ' No reply is queued, so the harness clicks the note's first button and records its text.
        ' That text must begin with the backup path the program chose.
        Assert.Contains(Messages, Function(m) m.StartsWith("程序将自动在" & Settings.PathAutoSave))
        Assert.EndsWith(".ccj", Settings.PathAutoSave)
        Assert.False(Settings.First)
        ' The second start reads what the first one saved.
        FreshForms()
        ' The user settings file is not deleted here, so Reload rereads what the first start
        ' stored. The second Show is expected to come up DarkOrange from those stored values.
        Settings.Reload()
        Ui(Sub()
               Forms.Formmini.Show()
               Assert.Equal(Color.DarkOrange, Forms.Formmini.BackColor)
           End Sub)
    End Sub

    <Fact>
    Public Sub AddButtonOpensANewMemoAndSavingStoresIt()
        ' The default FreshProgram sets First to false and points PathAutoSave at autosave.ccj in
        ' the output folder. No first-run box opens, and File.Exists on that path later proves a
        ' backup was written.
        FreshProgram()
        AddMemo(1, "第一条", "否")
        AddMemo(2, "第二条", "是")
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.ButtonAdd.PerformClick()
               Dim add = Forms.FormAdd
               ' Memos 1 and 2 are stored, one of them finished, and the add form proposes "3".
               ' Numbering therefore counts finished memos too.
               Assert.Equal("3", add.编号TextBox.Text)
               ' The text is appended with &= rather than assigned, and the asserts check only its
               ' ending. This means any prefilled content does not matter.
               add.TextBoxNR.Text &= "买牛奶"
               add.WorklogBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Dim row = Sql("SELECT * FROM worklog WHERE 编号 = 3").Rows(0)
        Assert.EndsWith("买牛奶", row("工作内容"))
        Assert.Equal("否", row("完成状态"))
        Assert.Equal("否", row("备注3"))
        Assert.NotEqual("", row("时间"))
        ' Two unfinished rows remain: memo 1 and the new memo 3. The main grid picks up the new
        ' memo from the save, without being reopened.
        Assert.Equal(2, Sql("SELECT * FROM worklog WHERE 完成状态 = '否'").Rows.Count)
        Ui(Sub() Assert.Contains(Forms.Formmini.WorklogDG.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("dgneirong").Value).EndsWith("买牛奶")))
        Assert.True(IO.File.Exists(Settings.PathAutoSave))
    End Sub
    ''' <summary>Three unfinished memos, numbered 1 to 3, and the main window started on them.</summary>
    Private Sub StartWithThreeMemos()
        ' All three memos are stored unfinished, so the main grid lists them as rows 0 to 2 in
        ' number order; the edit test relies on row 1 being "二".
        FreshProgram()
        AddMemo(1, "一", "否")
        AddMemo(2, "二", "否")
        AddMemo(3, "三", "否")
        Ui(Sub() Forms.Formmini.Show())
    End Sub

    ''' <summary>
    ''' Moves the main grid's current cell to the given row's content cell. The edit button and the
    ''' list menu act on this cell. Callers run it inside Ui because it touches a control.
    ''' </summary>
    Private Sub SelectMainRow(ByVal index As Integer)
        Dim grid = Forms.Formmini.WorklogDG
        grid.CurrentCell = grid.Rows(index).Cells("dgneirong")
    End Sub

    ''' <summary>
    ''' Returns the first column of each selected row as text. Concatenating content || ':' ||
    ''' number in the SELECT lets one list compare both content and renumbering.
    ''' </summary>
    Private Function Column(ByVal text As String) As List(Of String)
        Return Sql(text).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList()
    End Function

    <Fact>
    Public Sub EditButtonOpensTheSelectedMemoAndDeleteThenSaveRenumbers()
        StartWithThreeMemos()
        Ui(Sub()
               SelectMainRow(1)
               ' The edit button opens FormAdd on the selected memo, and row 1 is memo 2.
               Forms.Formmini.ButtonEdit.PerformClick()
               Dim add = Forms.FormAdd
               Assert.Equal("二", add.TextBoxNR.Text)
               add.TextBoxNR.Text = "二改"
               add.WorklogBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Assert.Equal({"一", "二改", "三"}, Column("SELECT 工作内容 FROM worklog ORDER BY 编号"))
        Ui(Sub()
               Dim add = Forms.FormAdd
               ' Position 0 is memo 1. Deleting it and saving renumbers the rest from 1 without a
               ' gap, so "二改" goes from 2 to 1 and "三" from 3 to 2.
               add.WorklogBindingSource.Position = 0
               add.BindingNavigatorDeleteItem.PerformClick()
               add.WorklogBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Assert.Equal({"二改:1", "三:2"}, Column("SELECT 工作内容 || ':' || 编号 FROM worklog ORDER BY 编号"))
        ' Deleting every memo leaves no current row; the save still refreshes the main list.
        Ui(Sub()
               Dim add = Forms.FormAdd
               add.BindingNavigatorDeleteItem.PerformClick()
               add.BindingNavigatorDeleteItem.PerformClick()
               add.WorklogBindingNavigatorSaveItem.PerformClick()
               Assert.Equal(0, Forms.Formmini.WorklogDG.Rows.Count)
           End Sub)
        ' The harness also records unhandled-exception dialogs. An empty Messages list thus proves
        ' that no box of any kind opened during the test, including the save with no rows left.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub DeletingAFoundMemoRenumbersTheWholeList()
        StartWithThreeMemos()
        ' A fourth memo containing "二" makes the search below match two rows, memo 2 and memo 4.
        AddMemo(4, "三二", "否")
        Ui(Sub()
               Forms.Formmini.ButtonAdd.PerformClick()
               Dim add = Forms.FormAdd
               ' ClickAndType sends real mouse and character messages, so the find box's own input
               ' handling runs, unlike setting Text directly.
               ClickAndType(add.TextBoxFind, "二")
               add.ToolStripButtonFind.PerformClick()
               Assert.Equal(2, add.WorklogBindingSource.Count)
               add.WorklogBindingSource.Position = 0
               add.BindingNavigatorDeleteItem.PerformClick()
               add.WorklogBindingNavigatorSaveItem.PerformClick()
           End Sub)
        ' The search showed only two rows, yet the save renumbers the whole table: 一 keeps 1, 三
        ' goes from 3 to 2, and 三二 from 4 to 3.
        Assert.Equal({"一:1", "三:2", "三二:3"}, Column("SELECT 工作内容 || ':' || 编号 FROM worklog ORDER BY 编号"))
    End Sub

    <Fact>
    Public Sub SearchFindsByContentAndClosingWithUnsavedTextAsks()
        StartWithThreeMemos()
        Ui(Sub()
               Forms.Formmini.ButtonAdd.PerformClick()
               Dim add = Forms.FormAdd
               ClickAndType(add.TextBoxFind, "三")
               add.ToolStripButtonFind.PerformClick()
               Assert.Equal(1, add.WorklogBindingSource.Count)
               Assert.Equal("三", add.TextBoxNR.Text)
               add.TextBoxNR.Text = "三改"
               add.WorklogBindingNavigatorSaveItem.PerformClick()
               ' The save is reflected at once in row index 2 of the main grid, which is memo 3.
               Assert.Equal("三改", Forms.Formmini.WorklogDG.Rows(2).Cells("dgneirong").Value)
               add.TextBoxNR.Text = "未保存"
               ' A save that fails keeps the text unsaved, so save-and-close asks too.
               RefuseUpdates()
               ' Boxes take replies in the order they open. OK dismisses the failed save, and No
               ' answers the question about the unsaved text, so the window stays open.
               Reply("OK", "No")
               add.ToolStripButton_SaveClose.PerformClick()
               Assert.True(add.Visible)
               ' Closing the form directly asks the same question again; No again keeps it
               ' visible.
               Reply("No")
               add.Close()
               Assert.True(add.Visible)
           End Sub)
        Assert.Contains(Messages, Function(m) m.StartsWith("即将关闭已打开的修改窗口"))
        Assert.True(IO.File.Exists(Settings.PathAutoSave))
    End Sub

    <Fact>
    Public Sub FinishedStateStampsTheTimeAndTheDeadlineFillsTheNote()
        StartWithThreeMemos()
        Ui(Sub()
               SelectMainRow(0)
               Forms.Formmini.ButtonEdit.PerformClick()
               Dim add = Forms.FormAdd
               ' Index 1 turns the reminder on. The date picker and the three hour, minute and
               ' second combo texts are joined into one timestamp, which the assert on 备注2 reads
               ' back.
               add.ComboBoxTixing.SelectedIndex = 1
               add.DateTimePicker1.Value = New Date(2027, 3, 4)
               add.Combox_Shi.Text = "08"
               add.Combox_fen.Text = "09"
               add.Combox_miao.Text = "10"
               ' Choosing the second state writes a finish time into the note box at once, before
               ' any save.
               add.完成状态ComboBox.SelectedIndex = 1
               Assert.Contains("完成时间", add.备注TextBox.Text)
               add.ButtonTop.PerformClick()
               Assert.False(add.TopMost)
               Assert.Equal("置顶", add.ButtonTop.Text)
               ' Read hides FormAdd and shows the content in FormNeirong. Closing FormNeirong
               ' copies its text back into TextBoxNR and shows FormAdd again, so the save stores
               ' the text edited there.
               add.Read.PerformClick()
               Assert.False(add.Visible)
               Assert.Equal("一", Forms.FormNeirong.RichTextBox1.Text)
               Forms.FormNeirong.RichTextBox1.Text = "一，读后改"
               Forms.FormNeirong.Close()
               Assert.True(add.Visible)
               Assert.Equal("一，读后改", add.TextBoxNR.Text)
               add.WorklogBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Assert.Equal({"一，读后改"}, Column("SELECT 工作内容 FROM worklog WHERE 编号 = 1"))
        Dim row = Sql("SELECT * FROM worklog WHERE 编号 = 1").Rows(0)
        Assert.Equal("是", row("完成状态"))
        Assert.Contains("完成时间", CStr(row("备注")))
        Assert.Equal("是", row("备注3"))
        Assert.Equal(New Date(2027, 3, 4, 8, 9, 10), CDate(row("备注2")))
        ' The reminder note got no queued reply, so the harness dismissed it with its first
        ' button.
        Assert.Contains(Messages, Function(m) m.StartsWith("要定时提醒请设置好"))
    End Sub

    <Fact>
    Public Sub FinishFromTheListMenuStoresTheStateAndDropsTheMemoFromTheList()
        StartWithThreeMemos()
        Ui(Sub()
               SelectMainRow(1)
               ' The list menu's finish item asks first. No leaves all three rows, and nothing is
               ' stored.
               Reply("No")
               Forms.Formmini.RightDJ_Finish.PerformClick()
               Assert.Equal(3, Forms.Formmini.WorklogDG.Rows.Count)
               ' Mono starts an edit on a right-click on the current cell.
               RightPressOnCell(Forms.Formmini.WorklogDG, 1)
               Reply("Yes")
               Forms.Formmini.RightDJ_Finish.PerformClick()
               Assert.Equal({"一", "三"}, Forms.Formmini.WorklogDG.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("dgneirong").Value)))
               Assert.False(Forms.Formmini.WorklogDG.IsCurrentCellInEditMode)
           End Sub)
        Dim row = Sql("SELECT * FROM worklog WHERE 编号 = 2").Rows(0)
        Assert.Equal("是", row("完成状态"))
        Assert.StartsWith("完成时间:", CStr(row("备注")))
        Assert.True(IO.File.Exists(Settings.PathAutoSave))
        ' A save that fails is shown, and the memo stays in the list.
        RefuseUpdates()
        Ui(Sub()
               SelectMainRow(0)
               ' With updates refused, Yes leads to a failed save. Its error text is recorded, and
               ' memo 1 stays in the list, so two rows remain.
               Reply("Yes")
               Forms.Formmini.RightDJ_Finish.PerformClick()
               Assert.Equal(2, Forms.Formmini.WorklogDG.Rows.Count)
           End Sub)
        Assert.Contains(Messages, Function(m) m.Contains("database is locked"))
    End Sub

    <Fact>
    Public Sub UrgentIsSavedAndShownGreenYellow()
        StartWithThreeMemos()
        Ui(Sub()
               SelectMainRow(2)
               ' The right-press starts an edit before the urgent item runs. The item must leave
               ' edit mode and color row 2 GreenYellow.
               RightPressOnCell(Forms.Formmini.WorklogDG, 2)
               Forms.Formmini.RightDGJinji.PerformClick()
               Assert.False(Forms.Formmini.WorklogDG.IsCurrentCellInEditMode)
               Assert.Equal(Color.GreenYellow, Forms.Formmini.WorklogDG.Rows(2).DefaultCellStyle.BackColor)
           End Sub)
        ' The provider returns 紧急 as a Boolean, so CStr yields True or False; only memo 3 changed.
        Assert.Equal({"False", "False", "True"}, Column("SELECT 紧急 FROM worklog ORDER BY 编号"))
        Ui(Sub()
               SelectMainRow(2)
               Forms.Formmini.RightDGBuJinji.PerformClick()
           End Sub)
        Assert.Equal({"False", "False", "False"}, Column("SELECT 紧急 FROM worklog ORDER BY 编号"))
        ' With every memo finished the list is empty, and its menu changes nothing.
        Sql("UPDATE worklog SET 完成状态 = '是'")
        ' RightDG_save reloads the list, which is now empty. The other three items must then run
        ' with no current row; any throw would surface through Ui's rethrow.
        Ui(Sub()
               Forms.Formmini.RightDG_save.PerformClick()
               Assert.Equal(0, Forms.Formmini.WorklogDG.Rows.Count)
               Forms.Formmini.RightDGJinji.PerformClick()
               Forms.Formmini.RightDGBuJinji.PerformClick()
               Forms.Formmini.RightDJ_Finish.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub FullDisplayIsSavedAndTheListMenuSaveMakesTheBackup()
        FreshProgram()
        ' Twelve repeats joined by spaces make a text long enough to wrap over several lines once
        ' full display is on.
        AddMemo(1, String.Join(" ", Enumerable.Repeat("一条很长的备忘", 12)), "否")
        AddMemo(2, "二", "否")
        Ui(Sub()
               Forms.Formmini.Show()
               Dim rows = Forms.Formmini.WorklogDG.Rows
               ' RightAll sets DuoHang and makes row 0 more than twice as tall as the one-line row
               ' 1. RightDanHang brings it back to row 1's height and clears the setting.
               Forms.Formmini.RightAll.PerformClick()
               Assert.True(rows(0).Height > 2 * rows(1).Height)
               Assert.True(Settings.DuoHang)
               Forms.Formmini.RightDanHang.PerformClick()
               Assert.Equal(rows(1).Height, rows(0).Height)
               Assert.False(Settings.DuoHang)
               ' The font item reads an input box. "14" is applied, and "十四" is not a number, so
               ' the size stays 14.
               Reply("14")
               Forms.Formmini.RightDg_FontBiger.PerformClick()
               Reply("十四")
               Forms.Formmini.RightDg_FontBiger.PerformClick()
               Dim cell = Forms.Formmini.WorklogDG.Rows(0).Cells("dgneirong")
               Assert.Equal(14, CInt(cell.InheritedStyle.Font.Size))
               Assert.False(Settings.MyAutoHang)
               Reply("OK")
               Forms.Formmini.RightDgColor_Grid.PerformClick()
               Assert.Equal(Forms.Formmini.ColorDialog1.Color, Forms.Formmini.WorklogDG.GridColor)
               ' The old-font item brings the content cells back to size 9.
               Forms.Formmini.RightDG_OldFont.PerformClick()
               Assert.Equal(9, CInt(cell.InheritedStyle.Font.Size))
               Forms.Formmini.RightDG_save.PerformClick()
           End Sub)
        Assert.True(IO.File.Exists(Settings.PathAutoSave))
        Pump(200)
        Ui(Sub()
               ' The dialog's color is set beforehand; the OK reply keeps it, so the content
               ' cells' fore color becomes red.
               Forms.Formmini.ColorDialog1.Color = Color.Red
               Reply("OK")
               Forms.Formmini.RightDgColor_Font.PerformClick()
               Assert.Equal(Color.Red, Forms.Formmini.WorklogDG.Rows(0).Cells("dgneirong").InheritedStyle.ForeColor)
           End Sub)
    End Sub

    <Fact>
    Public Sub BrowseListsEveryMemoDescendingAndDeleteThenSaveRenumbers()
        StartWithThreeMemos()
        ' Memo 3 is finished yet still listed: browse shows every memo, highest number first.
        Sql("UPDATE worklog SET 完成状态 = '是' WHERE 编号 = 3")
        Ui(Sub()
               Forms.Formmini.ButtonBrowse.PerformClick()
               Dim seek = Forms.FormSeek
               Dim grid = seek.WorklogDataGridView
               Assert.Equal({"3", "2", "1"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
               ClickAndType(seek.TextBoxFind, "二")
               ' OnKeyUp with Enter is raised directly after typing, which applies the filter.
               ' Only memo 2 remains, and Del stays disabled while the list is filtered.
               GetType(ToolStripControlHost).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(seek.TextBoxFind, {New KeyEventArgs(Keys.Enter)})
               Assert.Equal({"二"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
               Assert.False(seek.Del.Enabled)
               ' Showall restores every row. In descending order position 1 is memo 2, so deleting
               ' it and saving leaves 一:1 and 三:2, and OK dismisses 保存成功！.
               seek.Showall.PerformClick()
               seek.WorklogBindingSource.Position = 1
               seek.Del.PerformClick()
               Reply("OK")
               seek.WorklogBindingNavigatorSaveItem.PerformClick()
               ' 分行显示: a left click wraps the long memo, a right click brings it back to one line.
               grid.Rows(0).Cells(1).Value = String.Join(" ", Enumerable.Repeat("一条很长的备忘", 12))
               ' MultLine's mouse-up handler branches on the button: left wraps the long text, and
               ' right returns the row to one line.
               Dim mouseUp = GetType(ToolStripItem).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
               mouseUp.Invoke(seek.MultLine, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
               Assert.True(grid.Rows(0).Height > 2 * grid.Rows(1).Height)
               mouseUp.Invoke(seek.MultLine, {New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)})
               Assert.Equal(grid.Rows(1).Height, grid.Rows(0).Height)
           End Sub)
        Assert.Equal({"一:1", "三:2"}, Column("SELECT 工作内容 || ':' || 编号 FROM worklog ORDER BY 编号"))
        Assert.Contains("保存成功！", Messages)
        Assert.True(IO.File.Exists(Settings.PathAutoSave))
        ' A save that fails is not reported as saved; a window shrunk a lot keeps the content column.
        RefuseUpdates()
        ' Clearing the messages limits the checks below to this failed save and to the resize.
        Messages.Clear()
        Ui(Sub()
               Dim seek = Forms.FormSeek
               seek.WorklogDataGridView.Rows(1).Cells(1).Value = "改了"
               seek.WorklogBindingNavigatorSaveItem.PerformClick()
               Dim resize = Function(name As String) GetType(Form).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
               ' The resize begin and end handlers are raised around the width change. Shrinking
               ' the form by the content column's whole width must leave that column at its
               ' MinimumWidth.
               resize("OnResizeBegin").Invoke(seek, {EventArgs.Empty})
               seek.Width -= seek.WorklogDataGridView.Columns(1).Width
               resize("OnResizeEnd").Invoke(seek, {EventArgs.Empty})
               Assert.Equal(seek.WorklogDataGridView.Columns(1).MinimumWidth, seek.WorklogDataGridView.Columns(1).Width)
           End Sub)
        Assert.Contains(Messages, Function(m) m.Contains("database is locked"))
        Assert.DoesNotContain("保存成功！", Messages)
    End Sub

    <Fact>
    Public Sub ContentWindowShowsTheMemoAndSavesItsText()
        StartWithThreeMemos()
        Ui(Sub()
               Forms.Formmini.ButtonBrowse.PerformClick()
               Dim seek = Forms.FormSeek
               ' Row 0 of the descending browse grid is memo 3.
               seek.WorklogDataGridView.CurrentCell = seek.WorklogDataGridView.Rows(0).Cells(1)
               seek.Current.PerformClick()
               Dim content = Forms.FormNeirong
               Assert.Equal("三", content.RichTextBox1.Text)
               Dim size As Integer = CInt(content.RichTextBox1.Font.Size)
               ' FontSizeJia raises the text by one point, compared as whole sizes.
               content.FontSizeJia.PerformClick()
               Assert.Equal(size + 1, CInt(content.RichTextBox1.Font.Size))
               content.五号蓝色ToolStripMenuItem.PerformClick()
               Assert.Equal(Color.Blue, content.RichTextBox1.BackColor)
               ' ToolStripButton1 sets the content window's width to the main window's Left
               ' coordinate.
               content.ToolStripButton1.PerformClick()
               Assert.Equal(Forms.Formmini.Left, content.Width)
               content.RichTextBox1.Text = "三的全文"
               ' ButtonSave stores the text and reports success in the window caption rather than
               ' in a box, so Messages stays unchanged.
               content.ButtonSave.PerformClick()
               Assert.Equal("数据已保存！", content.Text)
               ' Closing the content window leaves FormSeek visible.
               content.Close()
               Assert.True(seek.Visible)
           End Sub)
        Assert.Equal({"三的全文"}, Column("SELECT 工作内容 FROM worklog WHERE 编号 = 3"))
    End Sub
End Class
