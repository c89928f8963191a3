''' <summary>Settings, help, about, printing and the rest of the main menu.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsAreStoredAndTheProgramFollowsThem()
        FreshProgram()
        Ui(Sub()
               Forms.Formmini.Show()
               ' Timer1 is switched off so that only the test's own actions change the main
               ' window's state while it is being driven.
               Forms.Formmini.Timer1.Enabled = False
               ' ToolStripMenuItem7 opens the settings window, and Forms.FormSet then returns that
               ' instance.
               Forms.Formmini.ToolStripMenuItem7.PerformClick()
               Dim settingsForm = Forms.FormSet
               settingsForm.M60.Checked = True
               settingsForm.Check_RestForce.Checked = True
               UserClick(settingsForm.CheckBoxAutoAdd)
               settingsForm.RadioButtonAll.Checked = True
               settingsForm.ComboBoxTishi.Text = "30"
               settingsForm.TabControl1.SelectedTab = settingsForm.Tabtype
               settingsForm.ComboBoxType.Text = "工作"
               settingsForm.ButAdd.PerformClick()
               settingsForm.CheckBox1.Checked = False
           End Sub)
        ' The work length is stored as plain text minutes in set/m.ddt, and forced rest is stored
        ' as a directory rather than a file.
        Assert.Equal("60", IO.File.ReadAllText(IO.Path.Combine(Folder, "set", "m.ddt")))
        Assert.True(IO.Directory.Exists(IO.Path.Combine(Folder, "set", "RestForce")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "autoadd.txt")))
        ' RadioButtonAll is expected to map to DuoHang being True, and the "30" typed in
        ' ComboBoxTishi to MyTishiShijian being the number 30.
        Assert.True(Settings.DuoHang)
        Assert.Equal(30, Settings.MyTishiShijian)
        ' After CheckBox1 is unchecked, PathAutoSave is expected to be empty.
        Assert.Equal("", Settings.PathAutoSave)
        ' Reloading first means the added type "工作" must come back from storage, not only from the
        ' in-memory list.
        Settings.Reload()
        Assert.Contains("工作", Settings.MyType.Cast(Of String))
        ' The new type must also reach the add-memo window's type list, so the setting carries
        ' across windows.
        Ui(Sub()
               Forms.Formmini.ButtonAdd.PerformClick()
               Assert.Contains("工作", Forms.FormAdd.ComboBoxType.Items.Cast(Of String))
           End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsEachTopicAndAboutShowsTheVersion()
        FreshProgram()
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.ToolStripMenuItem9.PerformClick()
               Dim help = Forms.FormHelp
               ' LabelVer must end with Module1.Ver, so the version string appears at the end of
               ' the label text.
               Assert.EndsWith(桌面备忘录.Module1.Ver, help.LabelVer.Text)
               For Each node As TreeNode In help.TreeViewMulu.Nodes
                   help.TreeViewMulu.SelectedNode = node
                   ' Each topic title is shown framed by a line break on both sides.
                   Assert.Equal(vbCrLf & node.Text & vbCrLf, help.LabelBiaoTi.Text)
               Next
               ' Find with True searches child nodes at every depth for the key "rest". First
               ' throws if no node has that key, which fails the test.
               help.TreeViewMulu.SelectedNode = help.TreeViewMulu.Nodes.Find("rest", True).First()
               Assert.NotEqual("", help.RichTextBoxNeirong.Text)
               Forms.Formmini.ToolStripMenuItem2.PerformClick()
               Dim about = Forms.FormAbout
               Assert.True(about.Visible)
               Assert.Contains(桌面备忘录.Module1.Ver, about.LabelName.Text)
               about.ButtonOK.PerformClick()
               Assert.False(about.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub PrintCurrentPrintsTheMemoText()
        FreshProgram()
        AddMemo(1, "打印这条备忘", "否")
        ' The start time bounds the search for the printed PDF. The one-second allowance below
        ' keeps a file stamped just before it from being missed.
        Dim started As Date = Now
        Ui(Sub()
               Forms.Formmini.Show()
               ' The first print attempt is answered with Cancel and the second with "12", so only
               ' the second is expected to produce output.
               RightPressOnCell(Forms.Formmini.WorklogDG, 0)
               Reply("Cancel")
               Forms.Formmini.RightDg_print.PerformClick()
               Reply("12")
               Forms.Formmini.RightDg_print.PerformClick()
           End Sub)
        Assert.Contains(Messages, Function(m) m.Contains("打印这条备忘"))
        Dim pdf As IO.FileInfo = Nothing
        ' The test polls every 500 ms for up to 30 seconds for a new PDF in /root/PDF, because the
        ' file appears some time after the print call returns.
        Do While pdf Is Nothing AndAlso Now < started.AddSeconds(30)
            Threading.Thread.Sleep(500)
            pdf = New IO.DirectoryInfo("/root/PDF").GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= started.AddSeconds(-1)).FirstOrDefault()
        Loop
        Assert.NotNull(pdf)
        Dim text As String = IO.Path.Combine(Folder, "printed.txt")
        ' With Wait set to True, Shell blocks until pdftotext has written the text file, so the
        ' read below sees the finished text.
        Shell("pdftotext """ & pdf.FullName & """ """ & text & """", AppWinStyle.Hide, True)
        Assert.Contains("打印这条备忘", IO.File.ReadAllText(text))
    End Sub

    <Fact>
    Public Sub AddressBookOffersTheSettingsOrOpensTheFile()
        FreshProgram()
        Ui(Sub()
               Forms.Formmini.Show()
               ' The "Yes" answers the prompt saying no address-book location is set, and this
               ' answer is what makes the settings window visible.
               Reply("Yes")
               Forms.Formmini.ButtonAddress.PerformClick()
               Assert.True(Forms.FormSet.Visible)
           End Sub)
        Assert.Contains(Messages, Function(m) m.StartsWith("没有设置通讯录所在位置"))
        Settings.PathAddress = IO.Path.Combine(Folder, "worklog.sql")
        ' A cancelled file dialog in the settings keeps the address book.
        Reply("OK", "Cancel")
        Ui(Sub() Forms.FormSet.ButtonAddressBrowse.PerformClick())
        Assert.Equal(IO.Path.Combine(Folder, "worklog.sql"), Settings.PathAddress)
        Ui(Sub() Forms.Formmini.通讯录ToolStripMenuItem1.PerformClick())
        ' DesktopLog must hold exactly the address-book path, so the file is handed to the desktop
        ' once.
        Assert.Equal({Settings.PathAddress}, DesktopLog())
        Settings.PathAddress = IO.Path.Combine(Folder, "missing.txt")
        Ui(Sub() Forms.Formmini.通讯录ToolStripMenuItem1.PerformClick())
        ' When the path points to a missing file, the program shows this message instead.
        Assert.Contains("请确定您安装了打开该通讯录的程序！", Messages)
    End Sub

    <Fact>
    Public Sub FreeMemoryReportsTheMegabytes()
        FreshProgram()
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.ToolStripMenuItemShi.PerformClick()
           End Sub)
        ' The report must give the size in megabytes, which shows up as "M," in the message text.
        Assert.Contains(Messages, Function(m) m.StartsWith("已释放本程序所占内存：") AndAlso m.Contains("M,"))
    End Sub

    <Fact>
    Public Sub CleanJunkRunsClearBatBesideTheProgram()
        FreshProgram()
        Dim junk As String = IO.Path.Combine(Folder, "junk.tmp")
        ' Both menu entries are fetched by name as non-public instance properties. A wrong name
        ' makes GetProperty return Nothing and the call fails.
        For Each item In {"清理垃圾ToolStripMenuItem", "ZhuCaidanClear"}
            ' The junk file is recreated before each entry, so each menu entry must delete it on
            ' its own.
            IO.File.WriteAllText(junk, "")
            Ui(Sub()
                   Forms.Formmini.Show()
                   CType(Forms.Formmini.GetType().GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Forms.Formmini), ToolStripMenuItem).PerformClick()
               End Sub)
            ' The cleanup finishes after the click returns, so the test waits up to 10 seconds.
            ' The entry name labels whichever one fails.
            Dim until As Date = Now.AddSeconds(10)
            Do While IO.File.Exists(junk) AndAlso Now < until
                Threading.Thread.Sleep(100)
            Loop
            Assert.False(IO.File.Exists(junk), item)
        Next
    End Sub

    <Fact>
    Public Sub UpdateAndNetworkDiskHandTheirPagesToTheDesktop()
        FreshProgram()
        Ui(Sub()
               Forms.Formmini.Show()
               Forms.Formmini.ToolStripMenuItem8.PerformClick()
               Assert.True(Forms.FormUpload.Visible)
               Dim link = Forms.FormUpload.LinkLabel1
               ' OnLinkClicked is protected on LinkLabel, so reflection raises the click for the
               ' first link.
               GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
               Forms.Formmini.ToolStripMenuUpdate.PerformClick()
               Dim upload = Forms.FormUpload
               upload.ButtonExit.PerformClick()
               ' ButtonExit must dispose the upload window, not merely hide it.
               Assert.True(upload.IsDisposed)
           End Sub)
        Dim pages = DesktopLog()
        Assert.Equal(2, pages.Length)
        Assert.Contains("/register/", pages(0))
        ' The two pages are logged in click order: the registration page from the link, then the
        ' update page.
        Assert.EndsWith("/update.html", pages(1))
    End Sub
End Class
