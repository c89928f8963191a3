''' <summary>J1-J9: the start, and the memos in the main window, FormAdd, FormSeek and FormNeirong.</summary>
Public Class MemoTests

    <Fact>
    Public Sub J1_StartListsOnlyUnfinishedMemosAndSetsTheBackupPathOnTheFirstRun()
        FreshProgram(firstRun:=True)
        AddMemo(1, "未完成的备忘", "否")
        AddMemo(2, "已完成的备忘", "是")
        Ui(Sub()
               Forms.Formmini.Show()
               Dim grid = Forms.Formmini.WorklogDG
               Assert.Equal(1, grid.Rows.Count)
               Assert.Equal("未完成的备忘", grid.Rows(0).Cells("dgneirong").Value)
           End Sub)
        Assert.True(IO.Directory.Exists(IO.Path.Combine(Folder, "set")))
        Assert.Contains(Messages, Function(m) m.StartsWith("程序将自动在" & Settings.PathAutoSave))
        Assert.EndsWith(".ccj", Settings.PathAutoSave)
        Assert.False(Settings.First)
    End Sub

    <Fact>
    Public Sub J2_AddButtonOpensANewMemoAndSavingStoresIt()
        FreshProgram()
        AddMemo(1, "第一条", "否")
        AddMemo(2, "第二条", "是")
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.ButtonAdd.PerformClick()
               Dim add = Forms.FormAdd
               Assert.Equal("3", add.编号TextBox.Text)
               add.TextBoxNR.Text &= "买牛奶"
               add.WorklogBindingNavigatorSaveItem.PerformClick()
           End Sub)
        Dim row = Sql("SELECT * FROM worklog WHERE 编号 = 3").Rows(0)
        Assert.EndsWith("买牛奶", row("工作内容"))
        Assert.Equal("否", row("完成状态"))
        Assert.NotEqual("", row("时间"))
        Assert.Equal(2, Sql("SELECT * FROM worklog WHERE 完成状态 = '否'").Rows.Count)
        Ui(Sub() Assert.Contains(Forms.Formmini.WorklogDG.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("dgneirong").Value).EndsWith("买牛奶")))
        Assert.True(IO.File.Exists(Settings.PathAutoSave))
    End Sub
End Class
