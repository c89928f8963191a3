' Handles the form's menu and button actions for the WorklogDG list: colours, fonts, window size
' and position, option checkboxes, work-time minutes and printing. Options are kept in two ways.
' Some are marker or text files under the set folder beside the executable, and others are in
' My.Settings. Printing happens in two steps that share the Con and Fsize fields: a menu handler
' collects the text and font size, then Printer.Print raises Printer_PrintPage, which draws that
' text. Font and fore-colour changes on the list always go through WorklogDG_FontChanged, so the
' cell style follows the list.
Partial Public Class Formmini
    Inherits System.Windows.Forms.Form

    Private Sub RightDgColor_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDgColor_back.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Both the cell style and the grid background take the colour, so the empty area below
            ' the last row matches the cells.
            WorklogDG.DefaultCellStyle.BackColor = ColorDialog1.Color
            WorklogDG.BackgroundColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub RightDgColor_Font_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDgColor_Font.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the list's ForeColor is set here; WorklogDG_FontChanged also handles
            ' ForeColorChanged and copies the colour into the cell style.
            WorklogDG.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub WorklogDG_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorklogDG.FontChanged, WorklogDG.ForeColorChanged
        ' Mono does not carry the list's new Font and ForeColor into the cell style the designer set; .NET does.
        WorklogDG.DefaultCellStyle.Font = WorklogDG.Font
        WorklogDG.DefaultCellStyle.ForeColor = WorklogDG.ForeColor
    End Sub

    Private Sub RightDgColor_Grid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDgColor_Grid.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            WorklogDG.GridColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub 复制ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RightDG_Max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDG_Max.Click
        Dim ft As New Font("黑体", 20)
        WorklogDG.Font = ft
        Me.WindowState = FormWindowState.Maximized
        ' Setting Font above raises FontChanged at once, so the cell style already has the
        ' 20-point font when the rows are re-measured here.
        WorklogDG.AutoResizeRows()
    End Sub

    Private Sub RightDG_OldFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDG_OldFont.Click
        ' Returns to the 9-point font and normal window state, the opposite of RightDG_Max.
        Dim ft As New Font("宋体", 9)
        WorklogDG.Font = ft
        Me.WindowState = FormWindowState.Normal
        WorklogDG.AutoResizeRows()
    End Sub

    Private Sub LabelInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelInfo.Click
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub

    Private Sub ZhuCaidanRest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZhuCaidanRest.Click
    End Sub

    Private Sub CheckBoxRest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRest.CheckedChanged
    End Sub

    Private Sub CheckBoxRest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRest.Click
        ' The option is an empty marker file. Checking writes set\rest with no content and
        ' unchecking deletes it, so only whether the file exists records the choice.
        Dim p As String = Application.StartupPath & "\set\rest"


        ' Click is raised after the box toggles itself, so Checked already holds the new state.
        Select Case CheckBoxRest.Checked
            Case True
                My.Computer.FileSystem.WriteAllText(p, "", False)
                Exit Sub
            Case False
                If My.Computer.FileSystem.FileExists(p) Then My.Computer.FileSystem.DeleteFile(p)
                Exit Sub
        End Select
    End Sub

    Private Sub CheckBoxHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHide.Click
        ' Uses the same marker-file scheme as CheckBoxRest_Click, with set\hide.
        Dim p As String = Application.StartupPath & "\set\hide"
        Select Case CheckBoxHide.Checked
            Case True
                My.Computer.FileSystem.WriteAllText(p, "", False)
                Exit Sub
            Case False
                If My.Computer.FileSystem.FileExists(p) Then My.Computer.FileSystem.DeleteFile(p)
                Exit Sub
        End Select
    End Sub


    Private Sub RightDg_Out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub PrintWorklog()
        ' When RightClick is True the selection is cleared first, so this call finds no cells and
        ' shows the "select first" message. The flag is reset either way.
        If RightClick = True Then
            WorklogDG.ClearSelection()
            RightClick = False
        End If
        Con = ""
        Try
            ' Each cell is prefixed with a line break, so Con starts with a blank line. For two
            ' cells "a" and "b" it becomes CRLF a CRLF b, in SelectedCells order.
            For i As Int16 = 0 To WorklogDG.SelectedCells.Count - 1
                Con = Con & vbCrLf & WorklogDG.SelectedCells(i).FormattedValue
            Next
            If Con = "" Then
                MsgBox("请先选中要打印的备忘，可以多选")
                Exit Sub
            End If
            ' The preview is the first 60 characters of Con, including the leading line break, and
            ' the default size is 12.
            Dim TextStr As String = InputBox("以下为需要打印内容的前60个字符:" & vbCrLf & Mid(Con, 1, 60) & vbCrLf & vbCrLf & "请输入要打印字体的大小，点击""取消""则退出打印！", "字号设置", "12")
            ' Val reads leading digits, so "14pt" gives 14, while Cancel (empty text) or "abc"
            ' gives 0 and stops before printing.
            Fsize = Val(TextStr)
            If Fsize = 0 Then Exit Sub
            ' Print raises Printer_PrintPage, which reads Con and Fsize, so both must be set
            ' before this call.
            Printer.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RightForm_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightForm_Print.Click
        PrintWorklog()
    End Sub

    Private Sub Printer_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Printer.PrintPage
        Try
            Dim ft As New Font("宋体", Fsize, System.Drawing.FontStyle.Regular, GraphicsUnit.Point)
            ' The whole text is drawn once at (30, 30). HasMorePages is never set, so only one
            ' page is printed.
            e.Graphics.DrawString(Con, ft, Brushes.Black, 30, 30)
            ft.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RightDG_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDG_save.Click

        GengXin()
        AutoSave()

    End Sub

    Private Sub RightDg_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDg_print.Click
        Con = ""
        Try
            ' Only the sixth selected cell is read. With fewer than six cells selected the index
            ' throws, and the Catch shows the message.
            Con = WorklogDG.SelectedCells(5).FormattedValue
            If Con = "" Then
                MsgBox("请先选中要打印的备忘，可以多选")
                Exit Sub
            End If
            Dim TextStr As String = InputBox("以下为需要打印内容的前60个字符:" & vbCrLf & vbCrLf & Mid(Con, 1, 60) & vbCrLf & vbCr & "请输入要打印字体的大小，点击""取消""则退出打印！", "字号设置", "12")
            Fsize = Val(TextStr)
            If Fsize = 0 Then Exit Sub
            Printer.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LabelInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelInfo.DoubleClick
    End Sub

    Private Sub M45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M45.Click
        Dim p As String = Application.StartupPath & "\set\m.ddt"
        ' The minutes are stored as plain text in set\m.ddt. M45, M60 and Mx act as a radio group:
        ' each handler checks itself and clears the other two.
        My.Computer.FileSystem.WriteAllText(p, "45", False)
        Me.M45.Checked = True
        M60.Checked = False
        Mx.Checked = False
    End Sub

    Private Sub M60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M60.Click
        Dim p60 As String = Application.StartupPath & "\set\m.ddt"
        My.Computer.FileSystem.WriteAllText(p60, "60", False)
        M45.Checked = False
        M60.Checked = True
        Mx.Checked = False
    End Sub

    Private Sub Mx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mx.Click
        Dim pX As String = Application.StartupPath & "\set\m.ddt"
        Dim mxmText As String = InputBox("请输入要设置的分钟数：（必须为数字）", "自定义工作时间", 45)
        Dim mxm As Int16
        ' If TryParse fails, mxm is 0. So "abc", "-5" and "40000" (past Int16's 32767) all fall to
        ' the Else branch, while "90" is accepted.
        Int16.TryParse(mxmText, mxm)
        If mxm > 0 Then
            ' mxm is written as its decimal text, for example "90", which matches the format M45
            ' and M60 write.
            My.Computer.FileSystem.WriteAllText(pX, mxm, False)
            M45.Checked = False
            M60.Checked = False
            Mx.Checked = True

        Else
            MsgBox("数据非法！")
            ' Rejected input leaves m.ddt unchanged but clears all three checks.
            M45.Checked = False
            M60.Checked = False
            Mx.Checked = False
        End If
    End Sub
    Private Sub Formmini_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Debug.Print(Me.Height)
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        ' Reuses the menu handler, passing Nothing for both arguments.
        CaiDanOut_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddress.Click
        Openaddress()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RightDg_FontBiger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightDg_FontBiger.Click
        Dim FontB As Object = InputBox("请输入字体大小，以数字表示，14与四号字相当。" & vbCrLf & vbCrLf & "注：此操作将取消按行数自动设置窗体高度功能。")
        ' IsNumeric is tested first, so non-numeric text never reaches CInt, and AndAlso skips
        ' CInt when that test fails. "0.4" rounds to 0 and is rejected.
        If IsNumeric(FontB) AndAlso CInt(FontB) > 0 Then
            ' CInt rounds, so "12.7" gives 13 and "14.5" gives 14. Other text changes nothing.
            Dim fb As New Font("宋体", CInt(FontB))
            WorklogDG.Font = fb
            WorklogDG.AutoResizeRows()
            WorklogDG.AutoResizeColumns()
            ' Clearing MyAutoHang turns off the row-count-based form height, as the prompt warns.
            ' This handler does not call My.Settings.Save.
            My.Settings.MyAutoHang = False
        End If

    End Sub

    Private Sub ButtonPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPosition.Click
        ' The button text names the mode a click switches to. "中" moves the form to the centre at
        ' 400 wide, and the other text docks it 206 wide at the right edge.
        If ButtonPosition.Text = "中" Then
            ButtonPosition.Text = "右"
            CheckBoxHide.Enabled = False
            My.Settings.FrmCenter = True
            My.Settings.Save()
            ' Width is set first so the centring uses the new width.
            Me.Width = 400
            ' On a 1920-pixel screen this gives Left = (1920 - 400) / 2 = 760.
            Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2
            Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
            WorklogDG.AutoResizeRows()
        Else
            ButtonPosition.Text = "中"
            ' The hide option can only be changed in right-edge mode; it is disabled while the
            ' form is centred.
            CheckBoxHide.Enabled = True
            My.Settings.FrmCenter = False
            My.Settings.Save()
            Me.Width = 206
            ' On a 1920-pixel screen Left = 1920 - 206 = 1714, so the form's right side touches
            ' the screen edge.
            Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
            Me.Top = 20
            WorklogDG.AutoResizeRows()
            Me.Focus()
        End If

    End Sub

    Private Sub ToolStripMenuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuUpdate.Click
        CheckNew()
    End Sub

End Class
