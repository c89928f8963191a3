''' <summary>Recurring memos, their automatic adding, table upgrades, export, backup and restore.</summary>
Public Class DataTests

    ''' <summary>
    ''' Returns the first field of each row as a string, in the query's row order. CStr fails on a
    ''' null field, so the queries select non-null values.
    ''' </summary>
    Private Function Column(ByVal text As String) As List(Of String)
        Return Sql(text).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList()
    End Function

    ''' <summary>
    ''' The recurring-list tests expect saving to create this file. AutoAddMakesTodaysMemosOnceADay
    ''' writes it before the start, when today's memos are expected to be added.
    ''' </summary>
    Private ReadOnly Property AutoAddFile As String
        Get
            Return IO.Path.Combine(Folder, "autoadd.txt")
        End Get
    End Property

    <Fact>
    Public Sub DailyItemsAreAddedEditedDeletedAndSaved()
        FreshProgram()
        ' The two seeded rows take grid rows 0 and 1 with xuhao 1 and 2, so the new row is row 2
        ' and gets xuhao 3.
        Sql("INSERT INTO Ri VALUES ('晨会', 1), ('日报', 2)")
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.日备忘ToolStripMenuItem.PerformClick()
               Dim ri = Forms.FormRi
               ri.BindingNavigatorAddNewItem.PerformClick()
               Application.DoEvents()
               ri.RiDataGridView.Rows(2).Cells(0).Value = 3
               ri.RiDataGridView.Rows(2).Cells(1).Value = "复盘"
               ri.RiBindingNavigatorSaveItem.PerformClick()
               ri.RiDataGridView.Rows(1).Cells(1).Value = "周报"
               ' A second click on a cell starts its edit under Mono; the delete leaves it to the deleted row.
               ri.RiDataGridView.CurrentCell = ri.RiDataGridView.Rows(0).Cells(1)
               ' The cell is left in edit as a second click would leave it. The delete that
               ' follows runs during that edit.
               ri.RiDataGridView.BeginEdit(False)
               ri.BindingNavigatorDeleteItem.PerformClick()
               ri.RiBindingNavigatorSaveItem.PerformClick()
           End Sub)
        ' 晨会 was deleted and 日报 was renamed to 周报, so the rows left in xuhao order are 2 and 3.
        Assert.Equal({"周报", "复盘"}, Column("SELECT NeiRong FROM Ri ORDER BY xuhao"))
        Assert.True(IO.File.Exists(AutoAddFile))
    End Sub

    <Fact>
    Public Sub WeeklyItemsAreAddedAndDeletedWithRenumbering()
        FreshProgram()
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.每周ToolStripMenuItem.PerformClick()
               Dim week = Forms.FormXingQi
               ' A delete on the still empty list comes first, and the adds after it must still
               ' work.
               week.ButtonDel.PerformClick()
               For Each item In {"1:周一例会", "5:周五总结", "0:周日休息"}
                   week.ButtonAdd.PerformClick()
                   ' Each item is "day:text". 0 is Sunday, matching the DayOfWeek numbers that the
                   ' auto-add test stores.
                   week.XingQiDomainUpDown.SelectedItem = item.Split(":"c)(0)
                   week.NeiRongTextBox.Text = item.Split(":"c)(1)
                   week.ButtonSave.PerformClick()
               Next
           End Sub)
        ' xuhao counts 1, 2, 3 in the order the items were saved, not in weekday order.
        Assert.Equal({"1:1:周一例会", "2:5:周五总结", "3:0:周日休息"}, Column("SELECT xuhao || ':' || XingQi || ':' || NeiRong FROM xingqi ORDER BY xuhao"))
        Assert.True(IO.File.Exists(AutoAddFile))
        Ui(Sub()
               Dim week = Forms.FormXingQi
               ' Position 1 is 周五总结. After the delete and save, the rows are renumbered, so 周日休息
               ' moves from 3 to 2.
               week.XingqiBindingSource.Position = 1
               week.ButtonDel.PerformClick()
               week.ButtonSave.PerformClick()
           End Sub)
        Assert.Equal({"1:周一例会", "2:周日休息"}, Column("SELECT xuhao || ':' || NeiRong FROM xingqi ORDER BY xuhao"))
    End Sub

    <Fact>
    Public Sub MonthlyItemsAreAddedEditedAndSaved()
        FreshProgram()
        Sql("INSERT INTO yue VALUES ('15', '交房租', 1)")
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.每月ToolStripMenuItem.PerformClick()
               Dim month = Forms.FormYue
               month.BindingNavigatorAddNewItem.PerformClick()
               Application.DoEvents()
               ' The grid shows xuhao, Ri and NeiRong in that order, while the INSERT above writes
               ' the table's columns as Ri, NeiRong, xuhao.
               month.YueDataGridView.Rows(1).Cells(0).Value = 2
               month.YueDataGridView.Rows(1).Cells(1).Value = "1"
               month.YueDataGridView.Rows(1).Cells(2).Value = "发工资"
               month.YueBindingNavigatorSaveItem.PerformClick()
               ' Changing the day of an existing row and saving again updates it in place, so 交房租
               ' is expected with day 20.
               month.YueDataGridView.Rows(0).Cells(1).Value = "20"
               month.YueBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Assert.Equal({"20:交房租", "1:发工资"}, Column("SELECT Ri || ':' || NeiRong FROM yue ORDER BY xuhao"))
        Ui(Sub()
               Dim month = Forms.FormYue
               month.YueDataGridView.CurrentCell = month.YueDataGridView.Rows(0).Cells(2)
               month.YueDataGridView.BeginEdit(False)
               month.BindingNavigatorDeleteItem.PerformClick()
               month.YueBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Assert.Equal({"1:发工资"}, Column("SELECT Ri || ':' || NeiRong FROM yue ORDER BY xuhao"))
        Assert.True(IO.File.Exists(AutoAddFile))
    End Sub

    <Fact>
    Public Sub AutoAddMakesTodaysMemosOnceADay()
        FreshProgram()
        Dim today As Date = Now
        ' The weekday after today, wrapping Saturday (6) to 0.
        Dim other As Integer = (today.DayOfWeek + 1) Mod 7
        Sql("INSERT INTO Ri VALUES ('每日事', 1)")
        Sql("INSERT INTO xingqi VALUES ('" & CInt(today.DayOfWeek) & "', '今天周事', 1), ('" & other & "', '别天周事', 2)")
        ' Day Mod 28 + 1 never equals the day itself: 15 gives 16, 28 gives 1, 31 gives 4. So the
        ' second item always belongs to another day.
        Sql("INSERT INTO yue VALUES ('" & today.Day & "', '今天月事', 1), ('" & (today.Day Mod 28 + 1) & "', '别天月事', 2)")
        IO.File.WriteAllText(AutoAddFile, "autoadd")
        Ui(Sub() Forms.Formmini.Show())
        ' Month and day without padding, for example "3-5", are appended to each added memo's
        ' text.
        Dim suffix As String = today.Month & "-" & today.Day
        ' The daily item is always added, but only today's weekly and monthly items are. They
        ' arrive in daily, weekly, monthly order, numbered 1 to 3.
        Assert.Equal({"每日事" & suffix, "今天周事" & suffix, "今天月事" & suffix}, Column("SELECT 工作内容 FROM worklog ORDER BY 编号"))
        Assert.Equal({"1", "2", "3"}, Column("SELECT 编号 FROM worklog ORDER BY 编号"))
        Assert.Contains("已自动添加每日备忘记录1条", Messages)
        FreshForms()
        Ui(Sub() Forms.Formmini.Show())
        ' A second start on the same day adds nothing, so the count stays at 3.
        Assert.Equal(3, Sql("SELECT * FROM worklog").Rows.Count)
        ' The next day, Timer1 notices the new date and adds the daily item again.
        For Each mark In {"riadd", "xingqiadd", "yueadd"}
            ' Dating the mark files and RunDate one day back makes Tick see a new day. The rows
            ' grow from 3 to 6, so each of the three lists adds its item again.
            IO.File.SetLastWriteTime(IO.Path.Combine(Folder, mark), today.AddDays(-1))
        Next
        Ui(Sub()
               桌面备忘录.Module1.RunDate = today.Date.AddDays(-1)
               Tick()
           End Sub)
        Assert.Equal(6, Sql("SELECT * FROM worklog").Rows.Count)
    End Sub

    <Fact>
    Public Sub MissingTablesOpenTheUpgradeThatCreatesThem()
        FreshProgram()
        Dim program = 桌面备忘录.My.MyProject.Application ' the start joins the framework's error handling
        Sql("DROP TABLE Ri; DROP TABLE xingqi")
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.日备忘ToolStripMenuItem.PerformClick()
               Assert.True(Forms.FormPathAT.Visible)
               ' Without the database the upgrade reports the failure, not success.
               IO.File.Move(IO.Path.Combine(Folder, "worklog.mdb"), IO.Path.Combine(Folder, "away.mdb"))
               ' With the database moved away this click must report a failure. The file is then
               ' put back, and the second click performs the upgrade.
               Forms.FormPathAT.ButtonUpdata.PerformClick()
               IO.File.Move(IO.Path.Combine(Folder, "away.mdb"), IO.Path.Combine(Folder, "worklog.mdb"))
               Assert.DoesNotContain("升级成功！", Messages)
               Forms.FormPathAT.ButtonUpdata.PerformClick()
               ' A second 新添 while the new row has no 序号.
               Dim ri = Forms.FormRi
               ri.BindingNavigatorAddNewItem.PerformClick()
               Dim button As Rectangle = ri.BindingNavigatorAddNewItem.Bounds
               ' The standard mouse messages for move (0x200), left button down (0x201, wParam 1
               ' for the left button) and left button up (0x202), sent 5 px inside the 新添 button.
               ' The null xuhao must raise a message while both windows stay open.
               Send(ri.RiBindingNavigator, &H200, 0, button.X + 5, button.Y + 5)
               Send(ri.RiBindingNavigator, &H201, 1, button.X + 5, button.Y + 5)
               Send(ri.RiBindingNavigator, &H202, 0, button.X + 5, button.Y + 5)
               Assert.True(ri.Visible)
               Assert.True(Forms.Formmini.Visible)
           End Sub)
        Assert.Contains(Messages, Function(m) m.Contains("no such table"))
        Assert.Contains("升级成功！", Messages)
        Assert.Contains("Column 'xuhao' does not allow nulls.", Messages)
        ' SQLite compares these names case-sensitively, so the upgrade must have created the
        ' tables as 'ri' and 'xingqi'.
        Assert.Equal({"ri", "xingqi"}, Column("SELECT name FROM sqlite_master WHERE name IN ('ri', 'xingqi') ORDER BY name"))
    End Sub

    <Fact>
    Public Sub AnOldWorklogTableIsUpgradedAndLoads()
        FreshProgram()
        ' An older worklog layout without 紧急, 备注2 and 备注3. The named-column queries fail on it
        ' until the start upgrades it.
        Sql("DROP TABLE worklog; CREATE TABLE worklog (工作内容 text, 编号 int NOT NULL, 时间 varchar(50) NOT NULL PRIMARY KEY, 完成状态 varchar(50), 备注 text)")
        Sql("INSERT INTO worklog VALUES ('旧备忘', 1, '2020-01-01', '否', '')")
        Ui(Sub()
               Forms.Formmini.Show()
               Assert.Equal("旧备忘", Forms.Formmini.WorklogDG.Rows(0).Cells("dgneirong").Value)
           End Sub)
        Assert.Contains("您的数据库需要升级，点""确定""继续", Messages)
        Assert.Contains("数据库升级成功!", Messages)
        Assert.Contains("紧急", Sql("SELECT * FROM worklog").Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
    End Sub

    <Fact>
    Public Sub ExportTextWritesEveryMemo()
        FreshProgram()
        AddMemo(1, "甲", "否")
        AddMemo(2, "乙", "是")
        Dim file As String = IO.Path.Combine(Folder, "export.txt")
        IO.File.Delete(file)
        Ui(Sub()
               Forms.Formmini.Show()
               ' The file name answers the save dialog and Yes accepts opening the result, which
               ' is why the file then appears in DesktopLog.
               Reply(file, "Yes")
               Forms.Formmini.导出为文本TToolStripMenuItem.PerformClick()
           End Sub)
        Assert.Equal({file}, DesktopLog())
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(2, lines.Length)
        ' Each line starts with two spaces, and its fields are separated by two spaces: content,
        ' number, time, state.
        Assert.StartsWith("  甲  1  2026-01-01 10:00:00  否", lines(0))
        Ui(Sub()
               ' Cancelling the save dialog leaves no file name, which is reported as 文件名不存在！.
               Reply("Cancel")
               Forms.Formmini.导出为文本TToolStripMenuItem.PerformClick()
           End Sub)
        Assert.Contains("文件名不存在！", Messages)
    End Sub

    <Fact>
    Public Sub ExportExcelWritesAWorklogSheet()
        FreshProgram()
        AddMemo(1, "甲", "否")
        AddMemo(2, "乙", "是")
        Dim file As String = IO.Path.Combine(Folder, "export.xls")
        IO.File.Delete(file)
        Ui(Sub()
               Forms.Formmini.Show()
               Reply(file, "No")
               Forms.Formmini.导出为ExcelEToolStripMenuItem.PerformClick()
           End Sub)
        Using stream As New IO.FileStream(file, IO.FileMode.Open)
            ' Row 0 of the worklog sheet holds the column names, so row 2 is the second memo, 乙.
            Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(stream).GetSheet("worklog")
            Assert.Equal("工作内容", sheet.GetRow(0).GetCell(0).StringCellValue)
            Assert.Equal("乙", sheet.GetRow(2).GetCell(0).StringCellValue)
        End Using
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseAndRestoreBringsItBack()
        FreshProgram()
        AddMemo(1, "备份前", "否")
        Sql("INSERT INTO Ri VALUES ('每日事', 1)")
        IO.File.WriteAllText(IO.Path.Combine(Folder, "autoadd.txt"), "autoadd")
        ' The backup goes into the set folder, and the companion files such as xingqiadd are
        ' copied beside it.
        Dim backup As String = IO.Path.Combine(Folder, "set", "backup.ccj")
        Ui(Sub()
               Forms.Formmini.Show()
               Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "riadd")))
               Reply("OK", backup)
               Forms.Formmini.ButtonBack.PerformClick()
           End Sub)
        Assert.True(IO.File.Exists(backup))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "set", "xingqiadd")))
        Sql("UPDATE worklog SET 工作内容 = '备份后'")
        Ui(Sub()
               Reply("OK", backup)
               Forms.Formmini.CaiDanIn.PerformClick()
               Assert.Equal("备份前", Forms.Formmini.WorklogDG.Rows(0).Cells("dgneirong").Value)
           End Sub)
        ' Restoring brings back 备份前, and the daily item is added again for today, giving two rows.
        Assert.Equal({"备份前", "每日事" & Now.Month & "-" & Now.Day}, Column("SELECT 工作内容 FROM worklog ORDER BY 编号"))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "riadd")))
        Assert.Contains("数据已成功恢复！", Messages)
        ' A copy that fails is reported, not announced as done.
        Dim here As String = IO.Path.Combine(Folder, "here.ccj")
        IO.File.Delete(here)
        ' With the database gone, the backup cannot copy it. A restore of worklog.mdb onto itself
        ' follows, and neither may announce success.
        IO.File.Move(IO.Path.Combine(Folder, "worklog.mdb"), IO.Path.Combine(Folder, "away.mdb"))
        Messages.Clear()
        Ui(Sub()
               Reply("OK", here)
               Forms.Formmini.ButtonBack.PerformClick()
               IO.File.Move(IO.Path.Combine(Folder, "away.mdb"), IO.Path.Combine(Folder, "worklog.mdb"))
               Reply("OK", IO.Path.Combine(Folder, "worklog.mdb"))
               Forms.Formmini.CaiDanIn.PerformClick()
           End Sub)
        Assert.DoesNotContain(Messages, Function(m) m.StartsWith("数据已成功备份到") OrElse m = "数据已成功恢复！")
        ' In the program folder itself the live companion files stay as they are.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "xingqiadd"), "周")
        Ui(Sub()
               Reply("OK", here)
               Forms.Formmini.ButtonBack.PerformClick()
               Reply("OK", here)
               Forms.Formmini.CaiDanIn.PerformClick()
           End Sub)
        Assert.Equal("周", IO.File.ReadAllText(IO.Path.Combine(Folder, "xingqiadd")))
        Assert.Equal(2, Sql("SELECT * FROM worklog").Rows.Count)
    End Sub

    <Fact>
    Public Sub AnEmptyBackupPathTurnsTheAutomaticBackupOff()
        FreshProgram()
        AddMemo(1, "甲", "否")
        ' An empty path turns the automatic backup off, so saving from the list must not write
        ' autosave.ccj.
        Settings.PathAutoSave = ""
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.RightDG_save.PerformClick()
           End Sub)
        Assert.False(IO.File.Exists(IO.Path.Combine(Folder, "autosave.ccj")))
    End Sub
End Class
