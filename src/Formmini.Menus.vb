' Event handlers behind the small main window: its menus, buttons and grid open FormAdd, FormSeek,
' FormSet and the other forms, and change the worklog rows shown in WorklogDG. The add and edit
' paths share the form-level Selected value and set it before FormAdd is shown: 0 from the add
' paths, otherwise the row's dgbianhao number, with the row count as the fallback. Display choices
' (font, colours, line wrapping, staying on top) are applied at once and kept in My.Settings or in
' a marker file. Backup and restore both go through CopyDatabase and then move the riadd,
' xingqiadd and yueadd files between the program folder and the backup folder. Export writes the
' worklog table to text, or to an Excel workbook through a Jet SELECT INTO.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class Formmini
    Inherits System.Windows.Forms.Form

    Private Sub CheckBoxUp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxUp.CheckedChanged
        ' CheckState converts to Boolean: Unchecked (0) gives False, and Checked or Indeterminate
        ' (non-zero) gives True.
        Me.TopMost = CheckBoxUp.CheckState

    End Sub

    Private Sub CheckBoxUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxUp.Click
        ' Only a click by the user stores the choice. The setting is the presence of an empty file
        ' named top under the set folder, so any later check needs only FileExists on that path.
        Me.TopMost = CheckBoxUp.Checked
        Dim a As String = Application.StartupPath & "\set\top"
        If CheckBoxUp.Checked = True Then
            My.Computer.FileSystem.WriteAllText(a, "", False)
        Else
            If My.Computer.FileSystem.FileExists(a) Then
                My.Computer.FileSystem.DeleteFile(a)
            End If
        End If

    End Sub


    Private Sub CheckBoxnet_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        ' Add paths always pass 0. The edit paths never pass 0, because they fall back to the row
        ' count.
        Selected = 0
        FormAdd.Show()
        FormAdd.Focus()
        ' Show and Focus leave a minimized FormAdd minimized, so it is restored here.
        If FormAdd.WindowState = FormWindowState.Minimized Then
            FormAdd.WindowState = FormWindowState.Normal
        End If

    End Sub

    Private Sub 字体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The dialog starts from the grid's current font and colour. Its result is not checked, so
        ' after Cancel those same preset values are saved back and nothing changes.
        FontDialog1.ShowColor = True
        FontDialog1.Font = WorklogDG.Font
        FontDialog1.Color = WorklogDG.ForeColor
        FontDialog1.ShowDialog()

        My.Settings.TextColor = FontDialog1.Color
        My.Settings.UnfinishFont = FontDialog1.Font
        My.Settings.Save()
        WorklogDG.Font = My.Settings.UnfinishFont
        WorklogDG.ForeColor = My.Settings.TextColor
    End Sub

    Private Sub 背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Like the font dialog, Cancel writes back the preset colour, which leaves the setting as
        ' it was.
        ColorDialog1.Color = My.Settings.BackColor
        ColorDialog1.ShowDialog()
        My.Settings.BackColor = ColorDialog1.Color

        My.Settings.Save()
        WorklogDG.BackColor = My.Settings.BackColor

    End Sub

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        FormSeek.Show()
        FormSeek.TextBoxFind.Focus()
    End Sub

    Private Sub 背景色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 背景色ToolStripMenuItem.Click
        ' This colour goes to the window itself, not to the grid, and is kept under
        ' MyFormMinBackColor.
        ColorDialog1.Color = Me.BackColor
        ColorDialog1.ShowDialog()
        Me.BackColor = ColorDialog1.Color
        My.Settings.MyFormMinBackColor = Me.BackColor
        My.Settings.Save()


    End Sub


    Private Sub 数据备份ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub 数据还原ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Sub Openaddress()
        ' An empty PathAddress means no address book is configured, and the user is offered
        ' FormSet. Otherwise the path is opened with its associated program, and any failure to
        ' start it gives the same message.
        If My.Settings.PathAddress <> "" Then
            Try
                System.Diagnostics.Process.Start(My.Settings.PathAddress)
            Catch ex As Exception
                MsgBox("请确定您安装了打开该通讯录的程序！")
            End Try
        Else
            ' MsgBox returns a MsgBoxResult; storing it in a String and comparing it with vbYes
            ' still works through VB's implicit conversions.
            Dim i As String = MsgBox("没有设置通讯录所在位置，请在 [程序设置]中设置。是否立即设置？（Y/N)", vbYesNo)
            If i = vbYes Then
                FormSet.Show()
            End If
        End If
    End Sub

    Private Sub 通讯录ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 通讯录ToolStripMenuItem1.Click
        Openaddress()

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        FormUpload.Show()

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ButtonAdd_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        FormSet.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        FormAbout.Show()

    End Sub

    ''' <summary>
    ''' End stops the process at once, so no FormClosing or FormClosed handlers run and unsaved grid
    ''' edits are not written.
    ''' </summary>
    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        End
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItemShi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemShi.Click
        ' The working set is read before and after a minimize/restore cycle. The difference is
        ' converted from bytes to megabytes and floored by Int: 52,428,800 before and 41,943,040
        ' after gives 10,485,760 bytes, which is 10. A working set that grew gives a negative
        ' figure, for example -0.3 floors to -1.
        Dim workingSetBefore As Single = My.Application.Info.WorkingSet
        Me.WindowState = FormWindowState.Minimized
        Me.WindowState = FormWindowState.Normal
        Dim shifangneicun As Single = Int((workingSetBefore - My.Application.Info.WorkingSet) / 1024 / 1024)
        MsgBox("已释放本程序所占内存：" & Str(shifangneicun) & "M,在Windows7系统中将自动释放！", MsgBoxStyle.Information)

    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' Minimizing before hiding leaves the window minimized while it is hidden. The RenwuLan
        ' double-click and CaiDanShow restore it later.
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub

    Private Sub RenwuLan_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RenwuLan.MouseDoubleClick
        Me.Show()
        ' Minimize followed by Normal restores the window and brings it forward even if it was
        ' already Normal. It is then docked to the right edge of the primary screen: a screen 1920
        ' wide and a form 300 wide give Left = 1620.
        Me.WindowState = FormWindowState.Minimized
        Me.WindowState = FormWindowState.Normal
        CheckBoxHide.Checked = False
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        ' With Resume Next, a missing current row makes the read fail and be skipped, so Selected
        ' keeps its earlier value. A row number of 0 then falls back to the binding source count,
        ' which is the number of the last row.
        On Error Resume Next
        Selected = WorklogDG.CurrentRow.Cells.Item("dgbianhao").Value

        If Selected = 0 Then Selected = WorklogBindingSource.Count()

        FormAdd.Show()
        FormAdd.Focus()
    End Sub

    Private Sub 恢复字体及字号ToolStripMenuItem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 日备忘ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日备忘ToolStripMenuItem.Click
        FormRi.Show()
    End Sub

    Private Sub 每周ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 每周ToolStripMenuItem.Click
        FormXingQi.Show()
    End Sub

    Private Sub 每月ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 每月ToolStripMenuItem.Click
        FormYue.Show()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        FormHelp.Show()
    End Sub

    Private Sub 移出到已完成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val turns an empty or non-numeric cell into 0, which leads to the manual-entry prompt. A
        ' number that is still below 1 after entry is not checked again here.
        Dim num As Integer = Val(WorklogDG.CurrentRow.Cells.Item("dgbianhao").Value)
        If num < 1 Then     '如果没有读出序号
            Dim answer As String = MsgBox("你选中的记录内容为空，可能没有选中序号，是否手工输入序号？", vbYesNo)
            If answer = vbYes Then
                num = Val(InputBox("请输入要完成备忘的编号：", "完成备忘"))
            Else
                Exit Sub
            End If
        End If
        Dim Note As String
        ' The record number is used as a position: number N is read from Rows(N-1), so number 5 is
        ' row index 4. This relies on numbers matching row order in the worklog table.
        Note = WorkLogDataSet.worklog.Rows(num - 1).Item("工作内容")

        ' This local Selected hides the form-level Selected inside this method, so the
        ' confirmation leaves the FormAdd hand-off value unchanged.
        Dim Selected As String = MsgBox("即将完成第" & num & "条备忘，内容如下：" & vbCrLf & vbCrLf & Note & vbCrLf & vbCrLf & "确定完成吗？" & vbCrLf & vbCrLf & "提示：将鼠标移到某行的最前侧双击可自动选中该序号", vbOKCancel)
        If Selected = vbOK Then
            WorklogBindingSource.Position = num - 1
            Dim str As String = WorkLogDataSet.worklog.Rows(num - 1).Item("备注").ToString
            ' The completion time is appended only when 备注 does not yet contain 完成时间, so finishing
            ' the same row twice keeps the first time.
            If InStr(str, "完成时间") = 0 Then
                WorkLogDataSet.worklog.Rows(num - 1).Item("备注") = str & "完成时间:" & Now
            End If
            WorkLogDataSet.worklog.Rows(num - 1).Item("完成状态") = "是"

            Try
                ' The TableAdapter writes the changed rows to the database. Only a successful
                ' write switches the window icon. A failure shows the message and leaves the
                ' edited values in the DataSet.
                WorklogTableAdapter.Update(Me.WorkLogDataSet.worklog)
                Me.Icon = My.Resources.MianOK
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Exit Sub


        End If
    End Sub

    Private Sub PanelButton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelButton.Paint

    End Sub

    Private Sub 清理垃圾ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 清理垃圾ToolStripMenuItem.Click
        ' The batch file is started through the shell from the program folder. This handler has no
        ' error handling, unlike ZhuCaidanClear.
        System.Diagnostics.Process.Start(Application.StartupPath & "\Clear.bat")
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ButtonEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub GJLBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GJLBrowse.Click
        FormSeek.Show()
    End Sub

    Private Sub CheckBoxHide_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxHide.CheckedChanged

    End Sub

    Private Sub 浏览ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormSeek.Show()
        FormSeek.Focus()
    End Sub

    Private Sub 释放内存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolStripMenuItemShi_Click(Nothing, Nothing)
    End Sub

    Private Sub 修改ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Selected = Val(WorklogDG.CurrentRow.Cells.Item("dgbianhao").Value)
        If Selected = 0 Then Selected = WorklogBindingSource.Count()
        FormAdd.Show()
        FormAdd.Focus()

    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        RightForm.Show()
        RightForm.Top = Me.Height + 10
        RightForm.Left = Me.Left - 20

    End Sub

    Private Sub 暂停计时ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 暂停计时ToolStripMenuItem.Click
        ' Pausing and resuming both go through CheckBoxRest: False here, True in the next handler.
        Me.CheckBoxRest.Checked = False
    End Sub

    Private Sub 继续计时ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 继续计时ToolStripMenuItem1.Click
        Me.CheckBoxRest.Checked = True
    End Sub

    Private Sub 重新计时ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重新计时ToolStripMenuItem1.Click
        ' Both counters go back to zero together.
        GongZuoShijian = 0
        XiuXiShijian = 0
    End Sub

    Private Sub 立即休息ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 立即休息ToolStripMenuItem1.Click
        GongZuoShijian = 2700
    End Sub

    Private Sub ZhuCaidanClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZhuCaidanClear.Click
        On Error Resume Next
        ' Resume Next makes a missing clear.bat fail silently. Windows file names ignore case, so
        ' this is the same file as in 清理垃圾ToolStripMenuItem_Click.
        System.Diagnostics.Process.Start(Application.StartupPath + "\clear.bat")

    End Sub

    Private Sub CaiDanData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanData.Click

    End Sub

    Private Sub 导出为文本TToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出为文本TToolStripMenuItem.Click
        toTxt(WorkLogDataSet, Me.SaveFileDialog)
    End Sub


    Private Sub 导出为ExcelEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出为ExcelEToolStripMenuItem.Click
        ' The table is reloaded before export, but the export itself reads the .mdb file directly
        ' through its own Jet connection.
        WorklogTableAdapter.Fill(Me.WorkLogDataSet.worklog)

        SaveFileDialog.Filter = "Excel文件（*.xls）|*.xls"
        SaveFileDialog.Title = "请选择路径并输入要导出的文件名"
        ' Format with yyyy-M-d gives month and day without leading zeros.
        SaveFileDialog.FileName = "工作日志" & Format(Now, "yyyy-M-d")
        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Path As String = SaveFileDialog.FileName
            ' The path is placed inside square brackets in the Jet SQL below, so a ] in it would
            ' end the bracket early.
            If Path.Contains("]") Then
                MsgBox("文件路径中不能包含字符 ]")
                Exit Sub
            End If
            ' Any existing file is removed first, so SELECT INTO writes its worklog sheet into a
            ' fresh workbook.
            If My.Computer.FileSystem.FileExists(Path) Then
                My.Computer.FileSystem.DeleteFile(Path)
            End If

            Dim database As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + Application.StartupPath + "\worklog.mdb")
            database.Open()
            ' SELECT INTO with the "Excel 8.0;database=" prefix makes Jet create the worklog table
            ' as a sheet in that .xls file.
            Dim sql As String = "select * into [Excel 8.0;database=" + Path + "].worklog from worklog"
            Dim command As OleDbCommand = New OleDbCommand(sql, database)
            Try
                command.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                ' The connection is closed on success and on failure. After a failure, Exit Sub
                ' skips the prompt to open the file.
                database.Close()
            End Try

            Dim Selected As String = MsgBox("成功导出到" & Path & vbCrLf & "需要打开该文件吗？", vbYesNo)
            Try
                If Selected = vbYes Then
                    ' The file is opened with its associated program. Any failure to start it is
                    ' ignored.
                    System.Diagnostics.Process.Start(Path)
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' The copy of backup and restore: True once source replaces target; a failure is shown, with
    ''' the progress window closed, and gives False.
    ''' </summary>
    Private Function CopyDatabase(ByVal source As String, ByVal target As String) As Boolean
        ' The comparison turns backslashes into the platform separator and ignores case, so
        ' C:\A\w.mdb and c:\a\W.MDB are treated as the same file.
        Try
            ' Mono empties a file copied onto itself; .NET refuses that copy, and so does this.
            If String.Equals(source.Replace("\", IO.Path.DirectorySeparatorChar), target.Replace("\", IO.Path.DirectorySeparatorChar), StringComparison.OrdinalIgnoreCase) Then Throw New IO.IOException("Sharing violation on path " & source)
            My.Computer.FileSystem.CopyFile(source, target, True)
            Return True
        Catch ex As Exception
            ' Both callers show FormMsg before the copy, and it is closed here so the error box is
            ' not hidden behind a top-most progress strip.
            FormMsg.Close()
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Sub CaiDanOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanOut.Click
        Dim select1 As String = MsgBox("即将进行数据库备份，确定吗？", vbOKCancel, "备份...")
        ' From here on, each failing statement is skipped. In particular, the DeleteFile calls
        ' below do not stop the backup when a companion file is absent.
        On Error Resume Next
        If select1 = vbOK Then
            SaveFileDialog.Title = "备份数据"
            SaveFileDialog.Filter = "备忘录数据（*.ccj)|*.ccj|Access数据库(*.mdb)|*.mdb"
            ' Year, month and day are joined as numbers, with no separators or zero padding.
            SaveFileDialog.FileName = "备忘手动备份" & Today.Year & Today.Month & Today.Day
            If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FormMsg.Show()
                ' FormMsg is reduced to a 30-pixel strip that stays on top, with its label and
                ' buttons hidden, while the copy runs.
                With (FormMsg)
                    .Text = "数据备份中......"
                    .Height = 30
                    .TopMost = True
                    .Label1.Visible = False
                    .ButtonCancel.Visible = False
                    .ButtonOK.Visible = False
                    .ButtonRetime.Visible = False
                End With
                Dim savepath As String = SaveFileDialog.FileName
                ' The file at DatabaseFile is copied to savepath and replaces any existing file of
                ' that name. A failed copy is no backup: it is reported, and nothing more is done.
                If Not CopyDatabase(DatabaseFile, savepath) Then Exit Sub
                ' The companion files riadd, xingqiadd and yueadd always sit beside the backup
                ' under fixed names, so one folder holds only one set. Any older set there is
                ' removed first. A backup in the program folder itself leaves the live ones as they are.
                Dim partpath As String = My.Computer.FileSystem.GetParentPath(savepath)
                ' The folder comparison ignores case, so the program folder given in different
                ' letter case still counts as the same place.
                If Not String.Equals(partpath, Application.StartupPath, StringComparison.OrdinalIgnoreCase) Then
                    My.Computer.FileSystem.DeleteFile(partpath & "\riadd")
                    My.Computer.FileSystem.DeleteFile(partpath & "\xingqiadd")
                    My.Computer.FileSystem.DeleteFile(partpath & "\yueadd")

                    Dim xingqiaddressout As String = Application.StartupPath & "\xingqiadd"
                    Dim riaddressout As String = Application.StartupPath & "\riadd"
                    Dim yueaddressout As String = Application.StartupPath & "\yueadd"
                    If My.Computer.FileSystem.FileExists(xingqiaddressout) Then
                        My.Computer.FileSystem.CopyFile(xingqiaddressout, partpath & "\riadd", True)
                    End If
                    If My.Computer.FileSystem.FileExists(riaddressout) Then
                        My.Computer.FileSystem.CopyFile(riaddressout, partpath & "\xingqiadd", True)
                    End If
                    If My.Computer.FileSystem.FileExists(yueaddressout) Then
                        My.Computer.FileSystem.CopyFile(yueaddressout, partpath & "\yueadd", True)
                    End If
                End If
                ' File dialogs can change the process's current directory, so it is set back to
                ' the program folder.
                My.Computer.FileSystem.CurrentDirectory = Application.StartupPath
                FormMsg.Close()
                MsgBox("数据已成功备份到：" & savepath)

            End If
        Else
            Exit Sub
        End If
    End Sub


    Private Sub CaiDanIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanIn.Click
        Dim select1 As String = MsgBox("还原备份数据将覆盖现有数据，继续吗？", vbOKCancel, "还原...")
        If select1 = vbOK Then
            ' Errors after the confirmation are skipped. This includes deleting live companion
            ' files that do not exist.
            On Error Resume Next
            OpenFileDialog.Filter = "备忘录文件(*.ccj)|*.ccj|Access数据库文件(*.mdb)|*.mdb|所有文件(*.*)|*.*"
            ' Clearing FileName keeps the previous choice from being offered again.
            OpenFileDialog.FileName = ""
            OpenFileDialog.Title = "还原数据"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FormMsg.Show()
                With (FormMsg)
                    .Text = "数据恢复中......"
                    .Height = 30
                    .TopMost = True
                    .Label1.Visible = False
                    .ButtonCancel.Visible = False
                    .ButtonOK.Visible = False
                    .ButtonRetime.Visible = False
                End With
                Dim savepath As String = OpenFileDialog.FileName
                ' The chosen file overwrites the live database. The dialog also allows all files,
                ' so whatever file is picked is copied over it. A failed copy restores nothing and
                ' says so.
                If Not CopyDatabase(savepath, DatabaseFile) Then Exit Sub
                Dim partpath As String = My.Computer.FileSystem.GetParentPath(savepath)
                ' A backup in the program folder itself has the live companion files beside it,
                ' which stay as they are.
                If Not String.Equals(partpath, Application.StartupPath, StringComparison.OrdinalIgnoreCase) Then
                    Dim xingqiaddressout As String = partpath & "\xingqiadd"
                    Dim riaddressout As String = partpath & "\riadd"
                    Dim yueaddressout As String = partpath & "\yueadd"
                    ' The live companion files are deleted before any copy. If a file is missing
                    ' in the backup folder, its live copy stays deleted.
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\riadd")
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\xingqiadd")
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\yueadd")

                    If My.Computer.FileSystem.FileExists(xingqiaddressout) Then
                        My.Computer.FileSystem.CopyFile(xingqiaddressout, Application.StartupPath & "\riadd", True)
                    End If
                    If My.Computer.FileSystem.FileExists(riaddressout) Then
                        My.Computer.FileSystem.CopyFile(riaddressout, Application.StartupPath & "\xingqiadd", True)
                    End If
                    If My.Computer.FileSystem.FileExists(yueaddressout) Then
                        My.Computer.FileSystem.CopyFile(yueaddressout, Application.StartupPath & "\yueadd", True)
                    End If
                End If
                ' AutoAdd runs only after the database file has been replaced, and before the
                ' progress strip closes.
                AutoAdd()
                FormMsg.Close()
                MsgBox("数据已成功恢复！")
                ' ChDir resets the current directory, which the open dialog may have changed.
                ChDir(Application.StartupPath)
            End If
        Else
            Exit Sub
        End If
        ' GengXin also runs when the file dialog is cancelled. It is skipped when the user
        ' declines the first prompt or when the copy fails.
        Call GengXin()

    End Sub

    Private Sub CaiDanShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanShow.Click
        Me.Show()
        Me.WindowState = FormWindowState.Minimized
        Me.WindowState = FormWindowState.Normal
        CheckBoxHide.Checked = False
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
    End Sub

    Private Sub FillByNnFinishedToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' This fills the same worklog table that the grid is bound through
            ' WorklogBindingSource. A failure shows its message and leaves the table as it was.
            WorklogTableAdapter.FillByNnFinished(Me.WorkLogDataSet.worklog)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByNnFinishedToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Same call and error handling as FillByNnFinishedToolStripButton_Click.
            WorklogTableAdapter.FillByNnFinished(Me.WorkLogDataSet.worklog)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub rightall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightAll.Click
        ' Wrapping the content column and then calling AutoResizeRows makes each row tall enough
        ' for its whole text. DuoHang records the choice, and RightDanHang_Click reverses it.
        Me.WorklogDG.Columns("dgneirong").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        WorklogDG.AutoResizeRows()
        My.Settings.DuoHang = True
        My.Settings.Save()
    End Sub

    Private Sub FillByNnFinishedToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RightDG_BackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RightDGJinji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDGJinji.Click
        ' An empty list has no current row to change.
        If WorklogDG.CurrentRow Is Nothing Then Exit Sub
        ' The change goes into the bound cell, and GengXin runs straight after it.
        WorklogDG.CurrentRow.Cells("dgjinji").Value = True
        Call GengXin()
    End Sub

    Private Sub RightDJFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDJ_Finish.Click
        If WorklogDG.CurrentRow Is Nothing Then Exit Sub
        ' Long content is shortened for the prompt: 75 characters become the first 60 plus six
        ' dots, 66 characters in all.
        Dim Note As String = WorklogDG.CurrentRow.Cells("DGneirong").Value.ToString
        If Note.Length > 60 Then
            Note = Microsoft.VisualBasic.Left(Note, 60) & "......"
        End If
        Dim b As String = WorklogDG.CurrentRow.Cells("DGbeizhu").Value.ToString
        Dim Selected As String = MsgBox(Note & vbCrLf & vbCrLf & "即将完成以上备忘，确定吗？", vbYesNo)
        If Selected = vbYes Then
            ' The completion time is appended only once, as in 移出到已完成ToolStripMenuItem_Click. The
            ' changes are made through the grid cells and then passed to GengXin and AutoSave.
            WorklogDG.CurrentRow.Cells("dgstate").Value = "是"
            If InStr(b, "完成时间") = 0 Then
                WorklogDG.CurrentRow.Cells("DGbeizhu").Value = b & "完成时间:" & Now
            End If
            Call GengXin()
            AutoSave()
        End If
    End Sub

    Private Sub RightDGBuJinji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDGBuJinji.Click
        If WorklogDG.CurrentRow Is Nothing Then Exit Sub
        ' Same path as RightDGJinji_Click, with the flag cleared.
        WorklogDG.CurrentRow.Cells("dgjinji").Value = False
        Call GengXin()
    End Sub

    Private Sub RightForm_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RightForm.Opening

    End Sub

    Private Sub RightDGfontcolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RightDanHang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDanHang.Click
        ' With wrapping off, AutoResizeRows shrinks each row back to a single line. DuoHang =
        ' False records the choice.
        Me.WorklogDG.Columns("dgneirong").DefaultCellStyle.WrapMode = DataGridViewTriState.False
        WorklogDG.AutoResizeRows()
        My.Settings.DuoHang = False
        My.Settings.Save()
    End Sub

    Private Sub WorklogDG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WorklogDG.CellContentClick

        Debug.Print(Me.Height)
    End Sub

    Private Sub WorklogDG_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles WorklogDG.CellMouseDoubleClick

        On Error Resume Next
        ' Same selection rules as ButtonEdit_Click.
        Selected = WorklogDG.CurrentRow.Cells.Item("dgbianhao").Value
        If Selected = 0 Then Selected = WorklogBindingSource.Count()

        ' Closing the default instance disposes it, so the next access to FormAdd creates a new
        ' instance. An already open FormAdd therefore reopens fresh for the row that was clicked.
        FormAdd.Close()
        FormAdd.Show()
    End Sub

    Private Sub WorklogDG_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles WorklogDG.CellMouseDown
        ' A right click first moves both the selection and the current cell to the clicked row, so
        ' the context menu acts on that row. RightClick is True only when the right button was
        ' pressed.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.WorklogDG.ClearSelection()
            Me.WorklogDG.Rows(e.RowIndex).Selected = True
            Me.WorklogDG.CurrentCell = Me.WorklogDG.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ' Mono's grid selects the clicked cell alone after this handler; .NET keeps the row selected.
            BeginInvoke(New MethodInvoker(Sub() Me.WorklogDG.Rows(e.RowIndex).Selected = True))
            RightClick = True
        Else
            RightClick = False
        End If

    End Sub

    Private Sub WorklogDG_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WorklogDG.MouseDown

        Debug.Print(Me.Height)
    End Sub

    Private Sub WorklogDG_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WorklogDG.MouseUp

    End Sub

    Private Sub WorklogDG_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorklogDG.Resize

    End Sub

    Private Sub Formmini_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The content column follows the window width, less 4 pixels: a window 300 wide gives a
        ' column 296 wide.
        WorklogDG.Columns("dgneirong").Width = Me.Width - 4
    End Sub

    Private Sub RightDg_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDg_New.Click
        ' Same hand-off as ButtonAdd_Click, without restoring a minimized FormAdd.
        Selected = 0
        FormAdd.Show()
        FormAdd.Focus()
    End Sub

    Private Sub RightDg_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDg_edit.Click
        On Error Resume Next
        Selected = WorklogDG.CurrentRow.Cells.Item("dgbianhao").Value
        ' Debug.Print is compiled only into Debug builds, so these two lines do nothing in a
        ' Release build.
        Debug.Print("理性编号：" & Selected)
        Debug.Print(WorklogDG.CurrentRow.Cells.Item("dgbianhao").Value.ToString)
        If Selected = 0 Then Selected = WorklogBindingSource.Count()
        FormAdd.Show()
        FormAdd.Focus()
    End Sub

End Class
