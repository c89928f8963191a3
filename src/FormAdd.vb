''' <summary>
''' Provides the window for adding and editing memos in the worklog table, bound through
''' WorklogBindingSource to WorkLogDataSet.worklog and filled and saved by WorklogTableAdapter. Load
''' fills the table and then either starts a new row through JiaNeirong or moves to the row given by
''' Selected, and it records the text as Content so FormClosing can detect unsaved edits. A delete
''' only records its position in DelHao; the next save renumbers the rows after it, writes every
''' bound control into the row, updates the database and refreshes other forms. A search replaces
''' the loaded rows with the matches and disables adding. The menu and toolbar handlers route
''' through the shared methods JiaNeirong, Setfont, FindWord and the save handler.
''' </summary>
Public Class FormAdd
    Public Sub JiaNeirong()
        ' AddNew appends a row, and IndexOf plus the Position assignment make that new row the
        ' current one, so the bound controls below write into it.
        WorklogBindingSource.Position = WorklogBindingSource.IndexOf(WorklogBindingSource.AddNew())
        Dim str1 As String = ""
        ' Weekday with Monday as the first day returns 1 to 7, so subtracting 1 gives 0 for Monday
        ' through 6 for Sunday; a Wednesday gives 3 - 1 = 2 and picks the third name.
        Select Case Weekday(Now, FirstDayOfWeek.Monday) - 1
            Case 0
                str1 = "星期一"
            Case 1
                str1 = "星期二"
            Case 2
                str1 = "星期三"
            Case 3
                str1 = "星期四"
            Case 4
                str1 = "星期五"
            Case 5
                str1 = "星期六"
            Case 6
                str1 = "星期日"
        End Select
        ' From here on a failing assignment is skipped and the method continues with the next
        ' line.
        On Error Resume Next
        编号TextBox.Text = WorklogBindingSource.Count
        时间TextBox.Text = Now() & str1 & "-" & 编号TextBox.Text
        完成状态ComboBox.Text = "否"
        ' The content starts with the bracket and the month-day, for example 【3-7 on 7 March, and
        ' SelectionStart = 1 then puts the caret just after the bracket.
        Me.TextBoxNR.Text = "【" & Now.Month & "-" & Now.Day
        TextBoxNR.Focus()
        TextBoxNR.SelectionStart = 1
        TextBoxNR.SelectionLength = 0
        Me.ComboBoxTixing.Text = "否"
        Text = "添加备忘"
    End Sub
    ''' <summary>
    ''' Holds the memo text as it was at load or at the last successful save.
    ''' </summary>
    Dim Content As String

    Public Sub LastDateCheck()
        ' TextBoxPosition is 1-based, so 1 gives row index 0; a non-numeric text makes Val return
        ' 0 and the index -1.
        Dim rowIndex As Integer = Val(TextBoxPosition.Text) - 1
        On Error Resume Next
        Dim DateLast = WorkLogDataSet.worklog.Rows(rowIndex).Item("备注2").ToString
        If DateLast = "" Then Exit Sub
    End Sub

    Private Sub FormAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hands focus back to Formmini when this window closes.
        Formmini.Focus()
    End Sub
    
    Sub Loadtype()
        On Error Resume Next
        ' Clearing first keeps repeated calls from adding the stored types twice.
        ComboBoxType.Items.Clear()
        Dim i As Short
        For i = 0 To My.Settings.MyType.Count - 1
            ComboBoxType.Items.Add(My.Settings.MyType.Item(i))
        Next
    End Sub
    ''' <summary>
    ''' Position of the most recently deleted row. The default of -1 means no renumbering is
    ''' pending, and the save handler sets it back to -1 once it has renumbered.
    ''' </summary>
    Public DelHao As Integer = -1
    ''' <summary>
    ''' Set to True only by Read_Click; nothing in this class sets it back to False.
    ''' </summary>
    Public FromeAdd As Boolean
    Private Sub FormAdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim msg As String
        ' Content is the text captured at load or at the last save. No cancels the close.
        If TextBoxNR.Text <> Content Then
            msg = MsgBox("即将关闭已打开的修改窗口，数据未保存，确定关闭吗？", MsgBoxStyle.YesNo)
            If msg = vbNo Then e.Cancel = True
        End If
    End Sub
    Private Sub FormAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's tool strip never raises the find box's Click; its MouseUp comes after Mono places the caret.
        AddHandler TextBoxFind.Control.MouseUp, AddressOf TextBoxFind_Click
        ' Centers the form on the screen. With a 1920 pixel wide screen and an 800 pixel wide
        ' form, Left is (1920 - 800) / 2 = 560.
        Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2
        Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
        TextBoxNR.ImeMode = Windows.Forms.ImeMode.On
        On Error Resume Next
        WorklogTableAdapter.Fill(WorkLogDataSet.worklog)
        Me.Show()
        Me.Icon = My.Resources.MianOK
        OldAdd.Visible = False
        Loadtype()
        On Error Resume Next
        ' A Selected of 0 starts a new memo; any other value is treated as a 1-based row position,
        ' so a Selected of 3 shows the row at position 2.
        If Selected = 0 Then
            JiaNeirong()
        Else
            Me.WorklogBindingSource.Position = Selected - 1
            Me.Text = "更改备忘"
        End If
        TextBoxNR.Font = My.Settings.MyAddFont
        TextBoxNR.ForeColor = My.Settings.myaddfontColor
        Me.Show()
        ' Captured after the row is chosen and the font is applied, so it holds exactly the text
        ' that FormClosing compares against.
        Content = TextBoxNR.Text

        ' 备注2 is read as a Date. If it cannot be converted, On Error Resume Next leaves d1 at
        ' its default value, which is not after 1900-1-1, so the current time is used instead.
        Dim d1 As Date = WorklogBindingSource.Current("备注2")

        ' Only a stored deadline after the cutoff fills the picker and the hour, minute and second
        ' boxes; otherwise they show the current time, which becomes the deadline if the memo is
        ' saved unchanged.
        If d1 > CDate("1900-1-1") Then
            DateTimePicker1.Value = d1.Date
            Combox_Shi.Text = d1.Hour
            Combox_fen.Text = d1.Minute
            Combox_miao.Text = d1.Second
            Debug.Print("Have Time")
            If Combox_Shi.Text = "" Then
                Combox_Shi.Text = "0" & d1.Hour
            End If
            If Combox_fen.Text = "" Then
                Combox_fen.Text = "0" & d1.Minute
            End If
            If Combox_miao.Text = "" Then
                Combox_miao.Text = "0" & d1.Second
            End If
        Else
            DateTimePicker1.Value = Now.Date
            Combox_Shi.Text = Now.Hour
            Combox_fen.Text = Now.Minute
            Combox_miao.Text = Now.Second
            Debug.Print("Now Time")
            If Combox_Shi.Text = "" Then
                Combox_Shi.Text = "0" & Now.Hour
            End If
            If Combox_fen.Text = "" Then
                Combox_fen.Text = "0" & Now.Minute
            End If
            If Combox_miao.Text = "" Then
                Combox_miao.Text = "0" & Now.Second
            End If
        End If
    End Sub

    Private Sub WorklogBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorklogBindingNavigatorSaveItem.Click
        '更新最迟完成时间

        Lastdate.Text = DateTimePicker1.Value.Date & " " & Combox_Shi.Text & ":" & Combox_fen.Text & ":" & Combox_miao.Text
        Debug.Print(Len(Lastdate.Text))

        Dim j As Integer
        ' After a search only the found memos are loaded (adding stays off from then on), so the
        ' deletion is written and every memo reloaded before the renumbering below.
        If DelHao <> -1 And Not ToolStripButtonAdd.Enabled Then
            WorklogTableAdapter.Update(WorkLogDataSet.worklog)
            WorklogTableAdapter.Fill(WorkLogDataSet.worklog)
        End If
        ' DelHao is the 0-based position of the deleted row, and -1 means there is nothing to
        ' renumber. It is skipped when the deleted row was the last one. Example: delete position
        ' 2 of 5, and the remaining rows at positions 2 and 3 get 编号 3 and 4.
        If DelHao <> -1 And DelHao <> WorklogBindingSource.Count Then
            FormJinDu.Show()
            FormJinDu.Text = "更新序号中，请稍候……"
            ' The minimum is the first j, so every value set in the loop is within range.
            FormJinDu.ProgressBarToExcel.Minimum = DelHao
            FormJinDu.ProgressBarToExcel.Maximum = WorklogBindingSource.Count - 1
            ' Each pass moves to row j and gives it the number j + 1. WriteValue pushes the text
            ' straight into the bound row, because the next Position change would otherwise show
            ' the next row before the text reached this one.
            For j = DelHao To WorklogBindingSource.Count - 1
                FormJinDu.ProgressBarToExcel.Value = j
                WorklogBindingSource.Position = j
                编号TextBox.Text = j + 1
                编号TextBox.DataBindings("Text").WriteValue()
            Next
            FormJinDu.Close()
            ' Clearing the marker keeps a later save from renumbering again.
            DelHao = -1
        End If
        Try
            ' The steps run in order: validation, writing every binding, EndEdit to commit the row
            ' edit, and then Update to send all changed rows, the renumbered ones included, to the
            ' database. An exception in any step skips the rest and shows its message.
            Me.Validate()
            ' Mono's Validate does not write the bound controls into the row; this does, as .NET's does.
            For Each b As Binding In WorklogBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            WorklogBindingSource.EndEdit()
            WorklogTableAdapter.Update(WorkLogDataSet.worklog)
            ' Content is reset once the text is saved, so FormClosing treats it as unchanged; a
            ' failed save leaves it, and closing still asks.
            Content = TextBoxNR.Text
            Me.Text = "数据已保存！"
            ' The row being saved is the current one; after a search it need not sit at 编号 minus 1,
            ' and once the last memo is deleted there is none.
            Dim Jingji As Boolean = WorklogBindingSource.Current IsNot Nothing AndAlso CType(WorklogBindingSource.Current, DataRowView).Item("紧急")
            Debug.Print("Form_add.Jingji=" & Jingji)
            AutoSave()
            Formmini.GengXin()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Reloads FormSeek's own copy of the table when that form carries this caption, so it
        ' shows what was just saved.
        If FormSeek.Text = "浏览及查找数据" Then FormSeek.WorklogTableAdapter.Fill(FormSeek.WorkLogDataSet.worklog)

    End Sub

    Private Sub OldAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OldAdd.Click
        JiaNeirong()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Records where the deletion happened, so the next save can renumber the rows after it.
        ' 编号 - 1 is the memo's position in the whole list, also in a search result.
        DelHao = Val(编号TextBox.Text) - 1
    End Sub
    Private Sub 工作内容TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBoxFind_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxFind.KeyPress

    End Sub
    Private Sub TextBoxFind_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxFind.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Adding is switched off before the search runs, so it stays off even when the query
            ' throws.
            ToolStripButtonAdd.Enabled = False
            Try
                ' The search text is wrapped in % on both sides and passed as the FillByCont
                ' parameter; the loaded rows are replaced by the result.
                WorklogTableAdapter.FillByCont(WorkLogDataSet.worklog, "%" & TextBoxFind.Text & "%")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub TextBoxFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFind.Click
        ' Selecting the whole previous search lets a new one be typed over it.
        TextBoxFind.SelectAll()
    End Sub
    Private Sub 撤销ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 撤销ToolStripMenuItem.Click
        TextBoxNR.Undo()
    End Sub
    Public Sub Setfont()
        FontDialogNR.ShowColor = True
        ' Cancelling the dialog leaves the current font, color and stored settings unchanged.
        If FontDialogNR.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        TextBoxNR.Font = FontDialogNR.Font
        TextBoxNR.ForeColor = FontDialogNR.Color
        ' Storing the choice in My.Settings and saving it makes the Load handler apply the same
        ' font and color next time.
        My.Settings.MyAddFont = FontDialogNR.Font
        My.Settings.myaddfontColor = FontDialogNR.Color
        My.Settings.Save()
    End Sub
    Public Sub FindWord()
        Dim NamFind As String
        NamFind = InputBox("请输入要在工作内容中查找的字符：", "在工作内容中查找", "@")
        Dim CheckWord As Boolean = False
        ' Cancelling the input box returns an empty string, so nothing is searched.
        If Len(NamFind) > 0 Then
            Dim iw As Integer
            ' Find returns -1 when the text is absent, and in that case the selection stays where
            ' it was.
            iw = TextBoxNR.Find(NamFind)
            If (iw >= 0) Then
                TextBoxNR.Focus()
                TextBoxNR.SelectionStart = iw
                TextBoxNR.SelectionLength = Len(NamFind)
            End If
        End If
    End Sub
    Private Sub WordFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordFont.Click
        Setfont()
    End Sub

    Private Sub ButtonFindWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFindWord.Click
        FindWord()
    End Sub

    Private Sub 完成状态ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 完成状态ComboBox.SelectedIndexChanged
        Dim str1 = 备注TextBox.Text
        ' The InStr check appends the completion timestamp only once, so switching the status back
        ' and forth does not add a second stamp.
        If 完成状态ComboBox.Text = "是" And InStr(str1, "完成时间") = 0 Then
            备注TextBox.Text = str1 & "完成时间:" & Now()
        End If
    End Sub

    Private Sub CaiDanPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanPaste.Click
        TextBoxNR.Paste()
    End Sub

    Private Sub CaiDanCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanCopy.Click
        TextBoxNR.Copy()
    End Sub

    Private Sub 查找ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查找ToolStripMenuItem.Click
        FindWord()
    End Sub

    Private Sub 字体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 字体ToolStripMenuItem.Click
        Setfont()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        TextBoxNR.Cut()
    End Sub
    Private Sub TextBoxNR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNR.TextChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 编号TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles 编号TextBox.DoubleClick
        Dim CallAge As String
        Dim d1 As DateTime = CDate("2006-08-31")
        Dim y, M, d As Single
        y = (Now.Year - d1.Year)
        M = (Now.Month - d1.Month)
        d = (Now.Day - d1.Day)
        ' Folds the day difference into a month adjustment: above -8 counts as one more month,
        ' below -20 as one less, and -20 to -8 as none.
        If d > -8 Then d = 1
        If d < -20 Then d = -1
        If d >= -20 And d <= -8 Then d = 0
        ' Total months are split into years and months. For example, y = 2, M = -3 and d = 1 give
        ' 24 - 3 + 1 = 22 months, which shows as 1 year and 10 months.
        CallAge = Int((y * 12 + M + d) / 12) & "岁" & (y * 12 + M + d) Mod 12 & "个月"
        TextBoxNR.Text = TextBoxNR.Text & vbCrLf & "今天宝宝" & CallAge
        TextBoxNR.Focus()
        ' Puts the caret after the appended line so typing continues at the end.
        TextBoxNR.SelectionStart = TextBoxNR.TextLength
    End Sub
    Private Sub 编号TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编号TextBox.TextChanged

    End Sub

    Private Sub ToolStripButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFind.Click
        Try

            WorklogTableAdapter.FillByCont(WorkLogDataSet.worklog, "%" & TextBoxFind.Text & "%")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Adding is disabled only after the search, whether or not it succeeded.
        ToolStripButtonAdd.Enabled = False
    End Sub

    Private Sub WorklogBindingNavigator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorklogBindingNavigator.Click

    End Sub

    Private Sub WorklogBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorklogBindingNavigator.RefreshItems

    End Sub

    Private Sub ToolStripButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAll.Click
        ' Reloads every row but does not switch adding back on.
        WorklogTableAdapter.Fill(WorkLogDataSet.worklog)
    End Sub

    Private Sub Read_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Read.Click
        FormNeirong.Text = "序号为" & 编号TextBox.Text & "的具体内容"
        FormNeirong.RichTextBox1.Text = TextBoxNR.Text
        FormNeirong.StartPosition = FormStartPosition.CenterParent
        FormNeirong.Show()
        ' The save button is disabled only after Show, so the viewer opens read-only for this
        ' content.
        FormNeirong.ButtonSave.Enabled = False
        Me.Hide()
        FromeAdd = True
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click

    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click

    End Sub

    Private Sub 时间TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 时间TextBox.TextChanged

    End Sub

    Private Sub TextBoxPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPosition.Click

    End Sub
    Private Sub TextBoxPosition_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPosition.TextChanged
      
    End Sub
    Private Sub TextBoxDatelastCheck_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LastDateCheck()
    End Sub
    Private Sub WorklogBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorklogBindingSource.CurrentChanged

    End Sub
    Private Sub WorklogBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorklogBindingSource.PositionChanged
        ' Runs LastDateCheck on every move of the binding source, including the moves made by the
        ' renumbering loop during a save.
        LastDateCheck()
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub FillByBianhaoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub 时间Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LastDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBoxType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxType.Click
        On Error Resume Next
        ' Types are reloaded on each click, so types added in the settings window appear without
        ' reopening this form.
        Loadtype()
        Dim RR As String
        Dim typeCount As Integer = ComboBoxType.Items.Count
        Debug.Print(typeCount)
        If typeCount = 0 Then
            RR = MsgBox("还没有设置类型，请在[主菜单-程序设置-类型]窗口中添加!,是否立即添加？", MsgBoxStyle.YesNo)
            If RR = vbYes Then FormSet.Show()
        End If
    End Sub

    Private Sub ComboBoxType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxType.KeyPress
 
    End Sub

    Private Sub ComboBoxType_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxType.KeyUp
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub

    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ' Replaces the whole content with the chosen type and the date; any text typed before is
        ' overwritten.
        TextBoxNR.Text = "【" & ComboBoxType.Text & "：】" & Now.Month & "-" & Now.Day
        TextBoxNR.Focus()
        ' The caret goes after the opening bracket, the type and the colon. A two-character type
        ' gives 1 + 2 + 1 = 4, just before the closing bracket.
        TextBoxNR.SelectionStart = 1 + Len(ComboBoxType.Text) + 1
        TextBoxNR.SelectionLength = 0
    End Sub

    Private Sub RightMenu_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RightMenu_save.Click
        ' The save handler never reads its arguments, so passing Nothing works the same as a
        ' toolbar click.
        WorklogBindingNavigatorSaveItem_Click(Nothing, Nothing)
    End Sub

    Private Sub TextBoxNR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxNR.KeyDown
        ' Mono hands the shortcut keys of the text box's right-click menu (Ctrl+S and the rest) on
        ' as key presses; .NET runs the menu item before KeyDown, so this runs under Mono only.
        For Each item As ToolStripMenuItem In RightRichtextbox.Items.OfType(Of ToolStripMenuItem)()
            If item.ShortcutKeys = e.KeyData Then
                item.PerformClick()
                e.Handled = True
            End If
        Next
    End Sub

    Private Sub CheckBoxTiXing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBoxTixing_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTixing.SelectedIndexChanged
        ' Lastdate is filled only by the save handler, so a memo that has not yet been saved in
        ' this session triggers the reminder warning.
        If (ComboBoxTixing.Text = "是") And (Lastdate.Text = "") Then
            MsgBox("要定时提醒请设置好【最迟完成日期】")
        End If
    End Sub

    Private Sub ToolStripButton_SaveClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_SaveClose.Click
        ' After a successful save Content equals the text, so Close goes through without asking;
        ' if the save failed, FormClosing still asks for confirmation.
        WorklogBindingNavigatorSaveItem_Click(Nothing, Nothing)
        Me.Close()
    End Sub

    Private Sub Rightmenu_saveClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rightmenu_saveClose.Click
        ToolStripButton_SaveClose_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripButtonAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonAdd.Click
        JiaNeirong()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        JiaNeirong()
    End Sub

    Private Sub ButtonTop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonTop.Click
        ' The button caption names the action that is available. The state changes only when
        ' TopMost and the caption agree, so a mismatch leaves both unchanged.
        If TopMost And ButtonTop.Text = "不置顶" Then
            ButtonTop.Text = "置顶"
            Me.TopMost = False
        ElseIf Not TopMost And ButtonTop.Text = "置顶" Then
            ButtonTop.Text = "不置顶"
            Me.TopMost = True
        End If
    End Sub

    Private Sub Combox_Shi_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combox_Shi.SelectedIndexChanged

    End Sub

    Private Sub Combox_fen_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combox_fen.SelectedIndexChanged

    End Sub

    Private Sub Combox_miao_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combox_miao.SelectedIndexChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
