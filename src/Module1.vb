''' <summary>
''' Holds the work-log program's shared global state, plus routines that back up, export and
''' auto-fill its Access database through the dataset and table adapter on Formmini. Each AutoAdd
''' routine reloads the worklog table and exits early if its marker file in the startup folder was
''' last written today. Otherwise it appends one unfinished worklog row for each matching template
''' row from the Ri, xingqi or yue table, saving and refilling after every insert, then rewrites the
''' marker so later starts that day skip it. toTxt writes a table out as space-separated text and
''' finally calls Formmini.GengXin.
''' </summary>
Module Module1
    Public T As Integer
    Public UnfinishedCount = 0 '未完成任务数
    Public Ver As String = My.Application.Info.Version.ToString
    Public Selected As Integer = 0                              '选中的备忘序号
    Public FormHide As Boolean = True       '表示form1表示方式为隐藏或刚刚程序打开
    Public ProgramePath As String = Application.StartupPath
    Public HeadText As String           '标题内容
    Public GongZuoShijian As Integer       '工作时间（上午）
    Public FromeJingjian As Boolean    '是否是从精简模式而来
    Public MouseLocation As Point       '用于传递FORM1(带参数的)中的鼠标所在点
    Public RunDate As Date                  '每次启动日期
    Public AllContent As String                 '所有内容（将被发送到剪切板上，以便打印，HTML格式）
    Public NoFinishedContent As String          '未完成而遗留的内容--（将被自动添加到明日任务）
    ''' <summary>
    ''' AutoSave copies the file at this same startup-folder path.
    ''' </summary>
    Public DatabaseFile As String = Application.StartupPath + "\worklog.mdb"
    Public AddressPath As String = Application.StartupPath + "/address.ccj"  '通讯录地址
    Public Sub MouseInside()
    End Sub

    ''' <summary>
    ''' An empty PathAutoSave setting turns backup off. Otherwise the database file is copied over
    ''' the target, with overwrite set to True.
    ''' </summary>
    Public Sub AutoSave()
        If (My.Settings.PathAutoSave = "") Then Exit Sub
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\worklog.mdb", My.Settings.PathAutoSave, True)

    End Sub
    ''' <summary>
    ''' Formmini's worklog table is refilled first. If ds is that same dataset, the export reflects
    ''' the database rather than unsaved edits.
    ''' </summary>
    Public Sub toTxt(ds As DataSet, SaveD As SaveFileDialog)

        Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
        Dim txt As String = ""
        Try '-----------------生成新的文件
            ' Each field is prefixed by two spaces and each row ends with CRLF. If an exception
            ' occurs, the partial text is shown and is still offered for saving.
            For i As Integer = 0 To ds.Tables("worklog").Rows.Count - 1
                For j As Integer = 0 To ds.Tables("worklog").Columns.Count - 1
                    txt = txt & "  " & ds.Tables("worklog").Rows(i).Item(j).ToString
                Next
                txt = txt & vbCrLf
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(txt)
        End Try
        SaveD.Filter = "文本文件（*.Txt）|*.txt"
        SaveD.Title = "请输入文件名"
        SaveD.FileName = "工作日志"
        Dim path As String = ""
        ' A cancelled dialog leaves path empty, which leads to the not-found message instead of a
        ' write.
        If SaveD.ShowDialog() = DialogResult.OK Then path = SaveD.FileName
        If path <> "" Then
            ' Passing False overwrites any existing file.
            My.Computer.FileSystem.WriteAllText(path, txt, False)
            Dim a As String = MsgBox("数据已存入：" + path + "。各字段之间用空格隔开,是否要打开该文件？（Y/N）", MsgBoxStyle.YesNo, "数据导出成功！")
            ' Opens the saved file with its default associated application.
            If a = MsgBoxResult.Yes Then System.Diagnostics.Process.Start(path)
        Else
            MsgBox("文件名不存在！")
        End If
        Formmini.GengXin()
    End Sub
    ''' <summary>
    ''' Adds one worklog row per Ri template, at most once a day.
    ''' </summary>
    Public Sub AutoAddRi()
        Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
        Dim ii As Integer = 0
        Dim riNumber As Short          '每日事项数量
        Dim zongshumber As Short       '数据源中总数量
        Dim riNeirong, weekdayText As String     '每日事项文本
        riNeirong = ""
        Dim today As Date = Now.Date
        Dim path As String = Application.StartupPath + "\riadd"
        ' The marker's last-write time is the only record of a completed run. Its contents are
        ' never read.
        If My.Computer.FileSystem.FileExists(path) Then     '如果文件存在
            If My.Computer.FileSystem.GetFileInfo(path).LastWriteTime.Date = Now.Date Then Exit Sub  '日期一致 
        End If

        zongshumber = Formmini.WorkLogDataSet.Tables("worklog").Rows.Count
        ' Only worklog is refilled above; Ri is read as it was already loaded.
        riNumber = Formmini.WorkLogDataSet.Tables("Ri").Rows.Count
        If riNumber > 0 Then
            Try
                For ii = 0 To riNumber - 1
                    riNeirong = Formmini.WorkLogDataSet.Tables("Ri").Rows.Item(ii).Item("NeiRong")
                    ' New IDs continue from the current row count. For example, with 10 rows and 2
                    ' templates, the new rows get 编号 11 and 12.
                    zongshumber += 1
                    Dim wro As WorkLogDataSet.worklogRow = Formmini.WorkLogDataSet.worklog.NewRow
                    wro.编号 = zongshumber
                    ' The month-day is appended to the template text, so "Report" on March 5
                    ' becomes "Report3-5".
                    wro.工作内容 = riNeirong & Now.Month & "-" & Now.Day
                    weekdayText = ""
                    ' With Monday as the first day, Weekday returns 1 to 7. Subtracting 1 maps
                    ' Monday to 0 through Sunday to 6.
                    Select Case Weekday(Now, FirstDayOfWeek.Monday) - 1
                        Case 0
                            weekdayText = "星期一"
                        Case 1
                            weekdayText = "星期二"
                        Case 2
                            weekdayText = "星期三"
                        Case 3
                            weekdayText = "星期四"
                        Case 4
                            weekdayText = "星期五"
                        Case 5
                            weekdayText = "星期六"
                        Case 6
                            weekdayText = "星期日"
                    End Select
                    ' Unlike the weekly and monthly rows, a colon separates the weekday name from
                    ' the number here.
                    wro.时间 = Now & weekdayText & ":" & zongshumber
                    wro.完成状态 = "否"
                    wro.备注2 = Now.Date
                    Formmini.WorkLogDataSet.worklog.AddworklogRow(wro)
                    ' Saving and refilling after each insert keeps the in-memory table aligned
                    ' with the database before the next row is built.
                    Formmini.WorklogTableAdapter.Update(Formmini.WorkLogDataSet)
                    Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
                Next
                ' The Try covers the whole loop, so an exception skips this write and the next
                ' start that day repeats the pass.
                My.Computer.FileSystem.WriteAllText(path, today, False)
                Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
                MsgBox("已自动添加每日备忘记录" & riNumber & "条")
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        Else
        End If
    End Sub
    ''' <summary>
    ''' Adds a worklog row for each xingqi template whose weekday matches today, at most once a day.
    ''' </summary>
    Public Sub AutoAddXingQi()
        Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
        Dim xingqiNumber As Short          '星期事项数量
        Dim addedCount As Integer = 0
        Dim zongshumber As Short       '数据源中总数量
        Dim xingqiNeirong, xingqiText As String     '星期事项文本
        Dim xingqi As Integer
        Dim mark As Integer
        xingqiNeirong = ""
        ' DayOfWeek gives Sunday as 0 through Saturday as 6. Templates must therefore store 0 for
        ' Sunday and 1 for Monday.
        xingqi = Now.DayOfWeek    '获取当前星期
        Dim path As String = Application.StartupPath + "\xingqiadd"
        If My.Computer.FileSystem.FileExists(path) Then     '如果文件存在
            If My.Computer.FileSystem.GetFileInfo(path).LastWriteTime.Date = Now.Date Then Exit Sub  '日期一致 
        End If

        zongshumber = Formmini.WorkLogDataSet.Tables("worklog").Rows.Count
        xingqiNumber = Formmini.WorkLogDataSet.Tables("xingqi").Rows.Count
        If xingqiNumber > 0 Then
            For i As Integer = 0 To xingqiNumber - 1
                ' Val turns blank or non-numeric text into 0, so such rows match on Sundays.
                mark = Val(Formmini.WorkLogDataSet.xingqi.Rows.Item(i)("xingqi"))
                If xingqi = mark Then '星期相等
                    ' Each template row has its own Try, so one failed insert does not stop the
                    ' remaining rows.
                    Try
                        xingqiNeirong = Formmini.WorkLogDataSet.Tables("xingqi").Rows.Item(i)("neirong")
                        mark = Val(Formmini.WorkLogDataSet.xingqi.Rows.Item(i)("xingqi"))
                        zongshumber = zongshumber + 1
                        Dim wro As WorkLogDataSet.worklogRow = Formmini.WorkLogDataSet.worklog.NewRow  '从数据源中新建一个数据行
                        wro.编号 = zongshumber
                        wro.工作内容 = xingqiNeirong & Now.Month & "-" & Now.Day
                        xingqiText = ""
                        xingqiText = Now.DayOfWeek
                        Select Case Weekday(Now, FirstDayOfWeek.Monday) - 1
                            Case 0
                                xingqiText = "星期一"
                            Case 1
                                xingqiText = "星期二"
                            Case 2
                                xingqiText = "星期三"
                            Case 3
                                xingqiText = "星期四"
                            Case 4
                                xingqiText = "星期五"
                            Case 5
                                xingqiText = "星期六"
                            Case 6
                                xingqiText = "星期日"
                        End Select
                        ' The weekday name is followed directly by the new ID number. For example,
                        ' Monday with ID 12 ends in "星期一12".
                        wro.时间 = Now & xingqiText & zongshumber
                        wro.完成状态 = "否"
                        wro.备注2 = Now.Date
                        Formmini.WorkLogDataSet.Tables("worklog").Rows.Add(wro)
                        Formmini.WorklogTableAdapter.Update(Formmini.WorkLogDataSet)
                        Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
                        addedCount = addedCount + 1
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            Next
            ' This is written even if no row matched today or some rows failed. addedCount counts only
            ' rows that were saved.
            My.Computer.FileSystem.WriteAllText(path, mark, False)
            Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
            ' This message appears whenever any xingqi templates exist, even when addedCount is 0.
            MsgBox("已自动添加每周备忘内容" & addedCount & "条")
        Else
        End If
    End Sub

    ''' <summary>
    ''' Adds a worklog row for each yue template whose day-of-month matches today, at most once a
    ''' day.
    ''' </summary>
    Public Sub AutoAddYue()
        Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
        Dim yueNumber As Short          '每月事项数量
        Dim yue As Integer
        Dim addedCount As Integer = 0
        Dim zongshumber As Short       '数据源中总数量
        Dim yueNeirong As String     '每月事项文本
        yueNeirong = ""
        ' Now.Day ranges from 1 to 31. A template with ri 31 never matches in a 30-day month, and
        ' that day is not carried over.
        yue = Now.Day    '获取当前日期（几号）
        Dim path As String = Application.StartupPath + "\yueadd"
        If My.Computer.FileSystem.FileExists(path) Then     '如果文件存在
            If My.Computer.FileSystem.GetFileInfo(path).LastWriteTime.Date = Now.Date Then Exit Sub  '日期一致 
        End If
        zongshumber = Formmini.WorkLogDataSet.Tables("worklog").Rows.Count
        yueNumber = Formmini.WorkLogDataSet.Tables("yue").Rows.Count
        If yueNumber > 0 Then
            Try

                Dim riji As Integer = 32
                For i As Integer = 0 To yueNumber - 1
                    ' ri is converted to Integer implicitly. A non-numeric value throws, which
                    ' ends the whole pass without writing the marker.
                    riji = Formmini.WorkLogDataSet.Tables("yue").Rows.Item(i)("ri")
                    If yue = riji Then
                        ' A message is shown for every matching row before it is added.
                        MsgBox("添加记录")
                        yueNeirong = Formmini.WorkLogDataSet.Tables("yue").Rows.Item(i)("neirong")
                        zongshumber = zongshumber + 1
                        Dim wro As WorkLogDataSet.worklogRow = Formmini.WorkLogDataSet.worklog.NewRow  '从数据源中新建一个数据行
                        wro.编号 = zongshumber
                        wro.工作内容 = yueNeirong & Now.Month & "-" & Now.Day
                        Dim xingqiwenben As String = ""
                        Select Case Weekday(Now, FirstDayOfWeek.Monday) - 1
                            Case 0
                                xingqiwenben = "星期一"
                            Case 1
                                xingqiwenben = "星期二"
                            Case 2
                                xingqiwenben = "星期三"
                            Case 3
                                xingqiwenben = "星期四"
                            Case 4
                                xingqiwenben = "星期五"
                            Case 5
                                xingqiwenben = "星期六"
                            Case 6
                                xingqiwenben = "星期日"
                        End Select
                        wro.时间 = Now & xingqiwenben & zongshumber
                        wro.完成状态 = "否"
                        wro.备注2 = Now.Date
                        Formmini.WorkLogDataSet.worklog.AddworklogRow(wro)
                        Formmini.WorklogTableAdapter.Update(Formmini.WorkLogDataSet)
                        Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
                        addedCount = addedCount + 1
                    End If

                Next
                ' The day number is written as the file's contents, but only the file's write time
                ' is checked on later runs.
                My.Computer.FileSystem.WriteAllText(path, yue, False)
                Formmini.WorklogTableAdapter.Fill(Formmini.WorkLogDataSet.worklog)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
        End If
    End Sub
End Module
