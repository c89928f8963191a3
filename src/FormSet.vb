''' <summary>
''' Loads the program's preferences into the settings dialog and writes every change straight back,
''' so there is no separate apply step. Most options live in My.Settings and are saved on each
''' change. Three are kept as files under the startup folder instead: set\m.ddt holds the rest-timer
''' minutes as text, while the set\RestForce folder and autoadd.txt act as on/off flags just by
''' existing. Because the handlers are wired with Handles, the control states set in the Load
''' handler raise the same CheckedChanged handlers a user click would, so loading can itself rewrite
''' these files and settings and restyle Formmini's grid.
''' </summary>
Public Class FormSet
    '定时备份
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Enables the file name box without touching the stored backup path; clearing the path
        ' when the box is unchecked is done in CheckBox1_CheckedChanged_1.
        TextBoxFileName.Enabled = True
    End Sub

    '选择
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    '保存

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FormSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim t, f, av, newname As String
        Dim i As Int16
        Dim ex As Exception
        Me.Icon = My.Resources.MianOK
        '自动备份
        If My.Settings.PathAutoSave <> "" Then
            ' A non-empty stored path is what marks automatic backup as on; checking the box
            ' raises CheckBox1_CheckedChanged_1, which enables the path box and browse button
            ' before the path is filled in.
            CheckBox1.Checked = True
            TextBoxFileName.Text = My.Settings.PathAutoSave
        End If
        ''定时休息时自动时长设置工作
        newname = Application.StartupPath & "\set\m.ddt"
        ' On first run the rest-timer file is seeded with 45 minutes, so the read below always has
        ' text; the integer is written as the text "45".
        If My.Computer.FileSystem.FileExists(newname) = False Then
            My.Computer.FileSystem.WriteAllText(newname, 45, False)
        End If
        t = My.Computer.FileSystem.ReadAllText(newname)
        ' The file text is converted to a number for each Case, so "45" and "60" pick their
        ' buttons, and any other value, for example 30 from the custom-minutes prompt, falls to
        ' Case Else and shows M90. Text that is not a number makes the comparison throw.
        Select Case t
            Case 45
                M45.Checked = True
                M60.Checked = False
                M90.Checked = False
            Case 60
                M45.Checked = False
                M60.Checked = True
                M90.Checked = False
            Case Else
                M45.Checked = False
                M60.Checked = False
                M90.Checked = True
        End Select

        '通讯录设置
        TextBoxAddress.Text = My.Settings.PathAddress

        '自动设置
        '缩小后自动提示时间
        ComboBoxTishi.Text = My.Settings.MyTishiShijian
        '自动添加功能
        av = Application.StartupPath & "\autoadd.txt"
        ' Only the existence of autoadd.txt decides the box, not its content. Setting Checked here
        ' raises CheckBoxAutoAdd_CheckedChanged, which finds the file state already matching and
        ' does nothing.
        If My.Computer.FileSystem.FileExists(av) = True Then
            CheckBoxAutoAdd.Checked = True
        Else
            CheckBoxAutoAdd.Checked = False
        End If
        CheckBoxClear.Checked = My.Settings.MyClear
        '类型


        Try
            ' Cleared first so the type list mirrors My.Settings.MyType; any exception while
            ' copying is swallowed, leaving only the items added before it.
            Me.ComboBoxType.Items.Clear()
            For i = 0 To My.Settings.MyType.Count - 1
                Me.ComboBoxType.Items.Add(My.Settings.MyType(i))
            Next
        Catch ex
        End Try
        '定时休息立即休息

        f = Application.StartupPath & "\set\RestForce"
        ' The forced-rest option is stored as the mere presence of the set\RestForce folder, not
        ' as a setting.
        If My.Computer.FileSystem.DirectoryExists(f) = False Then
            Me.Check_RestForce.Checked = False
        Else
            Me.Check_RestForce.Checked = True
        End If

        'autoadd.txt
        av = Application.StartupPath & "\autoadd.txt"
        ' Repeats the autoadd.txt check above and reaches the same result.
        If My.Computer.FileSystem.FileExists(av) = True Then
            Me.CheckBoxAutoAdd.Checked = True
        Else
            Me.CheckBoxAutoAdd.Checked = False
        End If
        CheckBoxAutohang.Checked = My.Settings.MyAutoHang
        '说明栏是否折行操作
        If My.Settings.DuoHang = True Then
            ' Checking either radio button raises its CheckedChanged handler, which sets the wrap
            ' mode on Formmini's grid, so that grid and its dgneirong column must be reachable
            ' whenever this form loads.
            RadioButtonAll.Checked = True
        Else
            RadioButtonOne.Checked = True
        End If
        '自动更新选择
        CheckBox_Update.Checked = My.Settings.autoUpdate
    End Sub

    Private Sub CheckBoxSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBoxFileName.Enabled = True

    End Sub

    Private Sub ButtonPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPath.Click
        SaveFileDialog1.Title = "保存到……"
        SaveFileDialog1.Filter = "Ccj数据(*.ccj)|*.ccj|所有文件(*.*)|*.*"
        SaveFileDialog1.FileName = "备忘录数据自动备份"

        ' On OK the chosen file becomes the automatic backup target and is saved at once; on
        ' cancel the box is reset to the stored path, discarding anything typed into it.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBoxFileName.Text = SaveFileDialog1.FileName
            My.Settings.PathAutoSave = TextBoxFileName.Text
            My.Settings.Save()
        Else
            TextBoxFileName.Text = My.Settings.PathAutoSave
        End If
    End Sub

    Private Sub Buttonaddressbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddressBrowse.Click
        MsgBox("此功能其实是设定一个文件名，单击【通讯录】时用系统默认的程序打开，您可以设置一个最常用的任意格式的文件。")
        ' Cleared first so the dialog does not start with its designer name. A cancelled dialog
        ' keeps the stored contacts path.
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        TextBoxAddress.Text = OpenFileDialog1.FileName
        My.Settings.PathAddress = TextBoxAddress.Text
        My.Settings.Save()
    End Sub

    Private Sub ButtonAddressSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub


    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Seeding the dialog with the stored colour means a cancelled dialog hands that same
        ' colour back, so the ShowDialog result need not be checked.
        ColorDialog1.Color = My.Settings.TextColor   '设置初始显示颜色
        ColorDialog1.ShowDialog()
        My.Settings.TextColor = ColorDialog1.Color
        My.Settings.Save()
    End Sub

    Private Sub Button_colorSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same pattern as Button1_Click, applied to the background colour.
        ColorDialog1.Color = My.Settings.BackColor
        ColorDialog1.ShowDialog()

        My.Settings.BackColor = ColorDialog1.Color
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxAutoOut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxclear_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The box maps one-to-one onto MyClear, which Load reads back into the box.
        My.Settings.MyClear = CheckBoxClear.Checked
        My.Settings.Save()
    End Sub

    Private Sub TabPageAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPageAuto.Click
    End Sub

    Private Sub ButtonOutExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutExit.Click
        ' Closing is the only step needed, since each option has already been saved when it
        ' changed.
        Me.Close()
    End Sub

    Private Sub Buttonfont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FontDialog1.ShowDialog()
        My.Settings.UnfinishFont = FontDialog1.Font
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxTishi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub CheckBoxTishi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.Save()

    End Sub

    Private Sub ButtonTishiQuang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Unchecking turns automatic backup off by storing an empty path, which is the state Load
        ' reads as off.
        If CheckBox1.Checked = True Then
            TextBoxFileName.Enabled = CheckBox1.Checked
        Else
            TextBoxFileName.Enabled = False
            TextBoxFileName.Text = ""
            My.Settings.PathAutoSave = ""
            My.Settings.Save()
        End If
        ' The browse button follows the check box in both branches.
        ButtonPath.Enabled = CheckBox1.Checked
    End Sub

    Private Sub ComboBoxtishi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTishi.SelectedIndexChanged
        ' Val reads the leading number of the text, so "10 min" stores 10 and text without a
        ' leading number stores 0.
        My.Settings.MyTishiShijian = Val(ComboBoxTishi.Text)
        My.Settings.Save()
    End Sub

    Private Sub ComboBoxTishi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTishi.TextChanged
        ' Typed text is saved here as well as picked entries, so both paths store the same value;
        ' Load setting the text also triggers this save.
        My.Settings.MyTishiShijian = Val(ComboBoxTishi.Text)
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxAutoAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoAdd.CheckedChanged
        Dim autofil As String = Application.StartupPath & "\autoadd.txt"
        ' Creates the flag file only when it is missing and deletes it only when it is present, so
        ' repeated events leave it unchanged; its content is never read.
        If CheckBoxAutoAdd.Checked = True And My.Computer.FileSystem.FileExists(autofil) = False Then
            My.Computer.FileSystem.WriteAllText(autofil, "autoadd", False)

        ElseIf CheckBoxAutoAdd.Checked = False And My.Computer.FileSystem.FileExists(autofil) = True Then
            My.Computer.FileSystem.DeleteFile(autofil)
        End If

    End Sub

    Private Sub CheckBoxAutoAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoAdd.Click


        Dim autofil As String = Application.StartupPath & "\autoadd.txt"
        ' Runs on click alongside the CheckedChanged handler above; here a checked box always
        ' rewrites the file, and an unchecked one deletes it if present.
        If CheckBoxAutoAdd.Checked = True Then

            My.Computer.FileSystem.WriteAllText(autofil, "aaa", False)

        ElseIf My.Computer.FileSystem.FileExists(autofil) = True Then
            My.Computer.FileSystem.DeleteFile(autofil)
        End If
    End Sub


    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAdd.Click
        Dim s As String
        s = Me.ComboBoxType.Text
        ComboBoxType.Items.Add(s)
        ' The text goes into both the list and MyType without a check, so empty text or a type
        ' already listed is stored again.
        My.Settings.MyType.Add(s)
        My.Settings.Save()
        ' Both buttons stay off until the user selects an entry, which re-enables Delete, or edits
        ' the text, which re-enables Add.
        ButtonDel.Enabled = False
        ButAdd.Enabled = False
    End Sub

    Private Sub Tabtype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtype.Click

    End Sub

    Private Sub ButtonDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel.Click
        Dim s As String
        s = Me.ComboBoxType.Text
        ' Remove drops the first matching entry from each list; text that is not in them leaves
        ' both unchanged.
        ComboBoxType.Items.Remove(s)
        My.Settings.MyType.Remove(s)
        My.Settings.Save()
        ButtonDel.Enabled = False
        ButAdd.Enabled = False
    End Sub


    Private Sub ComboBoxType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.Click

    End Sub

    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.SelectedIndexChanged

    End Sub
    Private Sub ComboBoxType_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.SelectedValueChanged
        ButtonDel.Enabled = True
    End Sub

    Private Sub ComboBoxType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.TextChanged
        ButAdd.Enabled = True

    End Sub

    Private Sub Check_RestForce_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_RestForce.CheckedChanged
        Dim newname As String = Application.StartupPath & "\set\RestForce"
        ' Checked means the set\RestForce folder exists; unchecking deletes it together with
        ' anything inside.
        If Check_RestForce.Checked = True Then
            If My.Computer.FileSystem.DirectoryExists(newname) = False Then
                My.Computer.FileSystem.CreateDirectory(newname)
            End If
        Else
            If My.Computer.FileSystem.DirectoryExists(newname) = True Then
                My.Computer.FileSystem.DeleteDirectory(newname, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If

        End If
    End Sub
    '定时休息时间设置

    Private Sub M45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M45.CheckedChanged
        Dim newname As String = Application.StartupPath & "\set\m.ddt"

        ' Runs whenever M45's state changes; the minutes are written as text so Load can read "45"
        ' back.
        My.Computer.FileSystem.WriteAllText(newname, 45, False)


    End Sub

    Private Sub M60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M60.CheckedChanged
        Dim newname As String = Application.StartupPath & "\set\m.ddt"

        My.Computer.FileSystem.WriteAllText(newname, 60, False)

    End Sub

    Private Sub MX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newname As String = Application.StartupPath & "\set\m.ddt"
        ' Val turns the reply into a number, which is then converted to Int16. A blank or
        ' cancelled prompt gives 0 and the error message, 30.6 becomes 31, and a value above 32767
        ' cannot be converted and throws.
        Dim xx As Int16 = Val(InputBox("请输入要设置的分钟数：（必须为数字）", "自定义工作时间", 45))
        If xx > 0 Then
            My.Computer.FileSystem.WriteAllText(newname, xx, False)
        Else
            MsgBox("数据非法！")
        End If

    End Sub

    Private Sub M90_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M90.CheckedChanged
        Dim newname As String = Application.StartupPath & "\set\m.ddt"

        My.Computer.FileSystem.WriteAllText(newname, 90, False)
    End Sub


    Private Sub CheckBoxAutohang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutohang.CheckedChanged

        ' The box maps one-to-one onto MyAutoHang, which Load reads back into the box.
        My.Settings.MyAutoHang = CheckBoxAutohang.Checked
        My.Settings.Save()
    End Sub

    Private Sub FrmPositioin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrmPositioin.CheckedChanged


    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        ' FrmCenter changes only on a click, not on CheckedChanged, and Load does not set these
        ' two buttons from it.
        My.Settings.FrmCenter = False
        My.Settings.Save()
    End Sub

    Private Sub FrmPositioin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrmPositioin.Click
        My.Settings.FrmCenter = True
        My.Settings.Save()
    End Sub


    Private Sub RadioButtonAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAll.CheckedChanged
        ' Applies the wrap change to Formmini's grid at once and resizes the rows so the new
        ' heights show, then keeps DuoHang for the next start.
        Formmini.WorklogDG.Columns("dgneirong").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        Formmini.WorklogDG.AutoResizeRows()

        My.Settings.DuoHang = True
        My.Settings.Save()
    End Sub

    Private Sub RadioButtonOne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOne.CheckedChanged
        ' Single-line counterpart: after AutoResizeRows the rows shrink back to one line of text.
        Formmini.WorklogDG.Columns("dgneirong").DefaultCellStyle.WrapMode = DataGridViewTriState.False
        Formmini.WorklogDG.AutoResizeRows()


        My.Settings.DuoHang = False
        My.Settings.Save()
    End Sub

    Private Sub CheckBox_Update_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Update.CheckedChanged
        ' The box maps one-to-one onto autoUpdate, which Load reads back at its end.
        My.Settings.autoUpdate = CheckBox_Update.Checked
        My.Settings.Save()
    End Sub
End Class
