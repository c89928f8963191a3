''' <summary>
''' Shows one work-log entry's text in a rich text box for viewing and editing, with tools for find,
''' fonts and colours, the clipboard and undo. On close, the FormAdd.FromeAdd flag decides which
''' form gets control back: FormAdd, which also receives the edited text, or FormSeek. Saving writes
''' the text into column 1 of FormSeek's current grid row, commits the edit, pushes the worklog
''' table through the table adapter and then calls Module1.AutoSave. The title bar serves as a dirty
''' marker: any text change sets an unsaved message, and a successful save replaces it.
''' </summary>
Public Class FormNeirong

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FormNeirong_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Text is copied back only in the FormAdd branch, so edits reach FormSeek only through the
        ' save button.
        If FormAdd.FromeAdd Then
            FormAdd.Show()
            FormAdd.TextBoxNR.Text = RichTextBox1.Text
        Else
            FormSeek.Show()
        End If
    End Sub

    Private Sub FormNeirong_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub FormNeirong_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MianOK
        ' Only the horizontal position is centred. For example, a 1920-wide screen and an 800-wide
        ' form give a Left of 560.
        Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2   '设置窗体居中 
    End Sub

    Private Sub ToolStripButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFind.Click
        'toolstrip 查找
        Dim vtext As String = InputBox("请输入要在工作内容中查找的字符：", "在工作内容中查找", "@")
        Dim intLocation As Integer
        ' An empty box skips the search. A match is selected and focused, and a miss (-1) leaves
        ' the selection unchanged.
        If RichTextBox1.Text.Length > 0 Then
            ' Find without a start position searches from the beginning, so repeated searches
            ' return the same first match.
            intLocation = RichTextBox1.Find(vtext)
            ' 如果找到文本串
            If intLocation >= 0 Then
                '将焦点移动到文本框
                RichTextBox1.Focus()
                ' The selection is set again after Focus, so the match is highlighted when the box
                ' takes focus.
                RichTextBox1.SelectionStart = intLocation
                RichTextBox1.SelectionLength = Len(vtext)
            End If
        End If
    End Sub

    Private Sub butFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 自ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自ToolStripMenuItem.Click
        '自定义字体
        FontDialog1.ShowColor = True
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.ForeColor = FontDialog1.Color
            RichTextBox1.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub 五号蓝色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 五号蓝色ToolStripMenuItem.Click
        ' This preset gives white size-10 text on a blue background, and the next preset inverts
        ' it to bold blue size-12 text on white.
        RichTextBox1.ForeColor = Color.White
        Dim Fa As New Font("宋体", 10)
        RichTextBox1.Font = Fa
        RichTextBox1.BackColor = Color.Blue
    End Sub

    Private Sub 小四黑体蓝色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小四黑体蓝色ToolStripMenuItem.Click
        RichTextBox1.ForeColor = Color.Blue
        Dim fa As New Font("宋体", 12, FontStyle.Bold)
        RichTextBox1.Font = fa
        RichTextBox1.BackColor = Color.White
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        '单击后，窗体大小到最合适 2006-10-15 新加
        Me.Left = 0
        ' The form stretches from the left screen edge to Formmini's left edge, and its height
        ' leaves 30 pixels free at the bottom of the screen.
        Me.Width = Formmini.Left
        Me.Top = 0
        Me.Height = My.Computer.Screen.Bounds.Height - 30
    End Sub

    Private Sub Fontsizejia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontSizeJia.Click
        Dim Fontsizes As Short
        Dim Fontname As String
        ' Font.Size is a Single, and storing it in a Short rounds it. A size of 10.5 becomes 10
        ' and then 11. The new Font takes only the name and size, so bold or italic styling is
        ' lost.
        Fontsizes = RichTextBox1.Font.Size
        Fontname = RichTextBox1.Font.Name
        Fontsizes = Fontsizes + 1
        Dim biggerFont As New Font(Fontname, Fontsizes)
        RichTextBox1.Font = biggerFont
    End Sub

    Private Sub FontSizeJian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontSizeJian.Click
        Dim Fontsize As Short
        Dim Fontname As String
        Fontsize = RichTextBox1.Font.Size
        Fontname = RichTextBox1.Font.Name
        Fontsize = Fontsize - 1
        ' Stops at 1, so a size-1 font drops to 0 and is left unchanged.
        If Fontsize < 1 Then Exit Sub
        Dim smallerFont As New Font(Fontname, Fontsize)
        RichTextBox1.Font = smallerFont
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        ' Repeats the custom-font menu handler: the dialog's colour and font replace those of the
        ' whole box.
        FontDialog1.ShowColor = True
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.ForeColor = FontDialog1.Color
            RichTextBox1.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub NewBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBackColor.Click
        '设置工作日志内容的背景
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.RichTextBox1.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' A failure at any step is shown in a message box, and the title keeps its unsaved
        ' message.
        Try
            '========复制到主列表=====

            FormSeek.WorklogDataGridView.CurrentRow.Cells(1).Value = RichTextBox1.Text
            '======保存到数据库===========================================================================
            FormSeek.Validate()
            ' EndEdit commits the pending row edit before Update writes the table's changes to the
            ' database.
            FormSeek.WorklogBindingSource.EndEdit()
            FormSeek.WorklogTableAdapter.Update(FormSeek.WorkLogDataSet.worklog)
            Me.Text = "数据已保存！"
            '自动保存
            Module1.AutoSave()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CaiDanCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanCopy.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub CaiDanPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaiDanPaste.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub 撤销ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 撤销ToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub 查找ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查找ToolStripMenuItem.Click
        ' The menu items reuse the toolbar handlers by passing Nothing, which those handlers never
        ' read.
        ToolStripButtonFind_Click(Nothing, Nothing)
    End Sub

    Private Sub 字体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 字体ToolStripMenuItem.Click
        自ToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Fires on every change to the text, including cut, paste and undo.
        Me.Text = "内容已更改，未保存！"
    End Sub
End Class
