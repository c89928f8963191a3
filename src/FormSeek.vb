''' <summary>
''' A window for browsing and searching a worklog table, shown in a DataGridView that is bound
''' through WorklogBindingSource and filled by WorklogTableAdapter. Save commits pending edits and
''' writes the dataset back. If Del flagged a deletion, Save first renumbers column 0 using
''' XuhaoSort0 and then XuhaoSort1, so the new numbers go out in the same Update. Pressing Enter in
''' the find box loads a filtered subset and disables Add and Del until Showall reloads the full
''' table. Toolbar MouseUp handlers switch display options: the left button turns one on and the
''' right button turns it off. ResizeBegin and ResizeEnd share OldWidth to widen or narrow the
''' content column.
''' </summary>
Public Class FormSeek
    ''' <summary>
    ''' Set by Del_Click and cleared after Save renumbers or after Showall reloads. While it is
    ''' True, the next Save rewrites column 0 before calling Update.
    ''' </summary>
    Public ShanChu As Boolean = False
    Dim DelPo As Integer
    ''' <summary>
    ''' Captured at ResizeBegin and read at ResizeEnd to get the change in width.
    ''' </summary>
    Public OldWidth As Single


    Private Sub WorklogBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Validate()
        Me.WorklogBindingSource.EndEdit()
        Me.WorklogTableAdapter.Update(Me.WorkLogDataSet.worklog)


    End Sub

    ''' <summary>
    ''' Any failure in Validate, EndEdit or Update shows the message and returns early, so the
    ''' success box, Formmini.GengXin and AutoSave run only after a successful write.
    ''' </summary>
    Private Sub WorklogBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorklogBindingNavigatorSaveItem.Click
        If ShanChu Then
            ' Example: rows numbered 6,5,3,2,1 after deleting 4 (c=5). XuhaoSort0 gives 4,3,2,1,0,
            ' then XuhaoSort1 gives 5,4,3,2,1.
            XuhaoSort0()
            XuhaoSort1()
            ShanChu = False
        End If
        FormReXuhao.Button1.Visible = True
        FormReXuhao.Close()
        Try
            ' Validate commits the focused control's value and EndEdit pushes the current row into
            ' the dataset, so Update sees the last edit.
            Me.Validate()

            Me.WorklogBindingSource.EndEdit()

            Me.WorklogTableAdapter.Update(Me.WorkLogDataSet.worklog)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try
        MsgBox("保存成功！")
        Formmini.GengXin()
        AutoSave()

    End Sub

    Private Sub FormSeek_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub

    Private Sub FormSeek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono's tool strip never raises the find box's Click; its MouseUp comes after Mono places the caret.
        AddHandler TextBoxFind.Control.MouseUp, AddressOf TextBoxFind_Click

        ' The whole table is loaded before the grid is sorted descending on column 0.
        Me.WorklogTableAdapter.Fill(Me.WorkLogDataSet.worklog)

        Me.Icon = My.Resources.MianOK
        Me.Top = Formmini.Top
        ' Places the window just left of Formmini, with a 2-pixel gap. For example, a screen 1920
        ' wide, this form 788 wide and Formmini 200 wide give Left = 1920-788-200-2 = 930.
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width - Formmini.Width - 2
        Me.Icon = My.Resources.MianOK
        Me.Show()
        ' The title reads as a sorting message only while the descending sort on column 0 runs.
        Me.Text = "降序排列中"
        Me.WorklogDataGridView.Sort(Me.WorklogDataGridView.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
        Me.Text = "浏览及查找数据"
        ' Add takes over AddNew's image and AddNew is hidden, so Add is the visible add button.
        Add.Image = AddNew.Image
        AddNew.Visible = False
        Me.WorklogDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.PaleGreen
    End Sub

    Private Sub FillByContToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.WorklogTableAdapter.FillByCont(Me.WorkLogDataSet.worklog, TextBoxFind.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Load also attaches this to the text box's MouseUp. Selecting all means the next typed query
    ''' replaces the previous one.
    ''' </summary>
    Private Sub TextBoxFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFind.Click
        TextBoxFind.SelectAll()
    End Sub

    Private Sub FillByContToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.WorklogTableAdapter.FillByCont(Me.WorkLogDataSet.worklog, TextBoxFind.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TextBoxFind_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxFind.KeyUp
        If e.KeyCode = Keys.Enter Then
            Try
                ' The text is wrapped in % on both sides for a contains-style match, so "abc" is
                ' sent as "%abc%".
                Me.WorklogTableAdapter.FillByCont(Me.WorkLogDataSet.worklog, "%" & TextBoxFind.Text & "%")
            Catch ex As System.Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
            ' Add and Del stay disabled on the filtered view. Showall re-enables Add and Del but
            ' not AddNew.
            AddNew.Enabled = False
            Add.Enabled = False
            Del.Enabled = False
        End If
    End Sub

    Private Sub Current_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Current.Click
        ' With no current row there is nothing to show.
        If WorklogDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Cell 0, the sequence number, goes into the title and cell 1, the content, into the rich
        ' text box. This window hides while FormNeirong is shown.
        FormNeirong.Text = "序号为" & WorklogDataGridView.CurrentRow.Cells(0).Value & "的具体内容"
        FormNeirong.RichTextBox1.Text = WorklogDataGridView.CurrentRow.Cells(1).Value
        FormNeirong.StartPosition = FormStartPosition.CenterParent
        FormNeirong.Show()
        Me.Hide()
    End Sub

    Private Sub Showall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Showall.Click
        Try
            ' If the reload fails, the buttons and the flag keep their current state.
            Me.WorklogTableAdapter.Fill(Me.WorkLogDataSet.worklog)
        Catch ex As System.Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Add.Enabled = True
        Del.Enabled = True
        ShanChu = False
    End Sub

    Private Sub Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Del.Click
        ' A deletion at position 0 does not set the flag. Otherwise the flag is set and the
        ' position is kept in DelPo.
        If Not WorklogBindingSource.Position = 0 Then
            ShanChu = True
            DelPo = WorklogBindingSource.Position
        End If
    End Sub

    ''' <summary>
    ''' Sorts descending, then walks the rows from bottom to top and writes c - a into column 0.
    ''' With c=5, row 4 gets 1 and row 0 gets 5. The progress value also reaches c at a=0.
    ''' </summary>
    Public Sub XuhaoSort()
        Me.WorklogDataGridView.Sort(Me.WorklogDataGridView.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
        Dim a As Short
        Dim c As Integer
        c = WorklogBindingSource.Count
        FormReXuhao.Show()
        FormReXuhao.Text = "序号更新中……"
        FormReXuhao.ProgressBarRexuhao.Minimum = 0
        FormReXuhao.ProgressBarRexuhao.Maximum = c
        For a = c - 1 To 0 Step -1
            WorklogBindingSource.Position = a
            WorklogDataGridView.Rows(a).Cells(0).Value = c - a
            FormReXuhao.ProgressBarRexuhao.Value = c - a
        Next
        FormReXuhao.Text = "即将完成"
        FormReXuhao.Close()

    End Sub

    ''' <summary>
    ''' Same walk as XuhaoSort, but it writes c-1-a, so the bottom row gets 0 and the top row gets
    ''' c-1. With c=5, rows 4..0 get 0..4. This is the first half of the two-pass renumbering.
    ''' </summary>
    Public Sub XuhaoSort0()
        Me.WorklogDataGridView.Sort(Me.WorklogDataGridView.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
        Dim a As Short
        Dim c As Integer
        c = WorklogBindingSource.Count
        FormReXuhao.Show()
        FormReXuhao.Text = "序号更新中……"
        FormReXuhao.ProgressBarRexuhao.Minimum = 0
        FormReXuhao.ProgressBarRexuhao.Maximum = c
        For a = c - 1 To 0 Step -1
            WorklogBindingSource.Position = a
            WorklogDataGridView.Rows(a).Cells(0).Value = c - 1 - a
            FormReXuhao.ProgressBarRexuhao.Value = c - a
        Next
        FormReXuhao.Text = "即将完成"
        FormReXuhao.Close()

    End Sub

    ''' <summary>
    ''' Walks from top to bottom, writing c - a, so row 0 gets c and the last row gets 1. Because
    ''' XuhaoSort0 has just left the rows in descending order, this final pass yields a gapless
    ''' c..1. The progress bar tops out at c-1.
    ''' </summary>
    Public Sub XuhaoSort1()
        Me.WorklogDataGridView.Sort(Me.WorklogDataGridView.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
        Dim a As Short
        Dim c As Integer
        c = WorklogBindingSource.Count
        FormReXuhao.Show()
        FormReXuhao.Text = "序号更新中……"
        FormReXuhao.ProgressBarRexuhao.Minimum = 0
        FormReXuhao.ProgressBarRexuhao.Maximum = c
        For a = 0 To c - 1
            WorklogBindingSource.Position = a
            WorklogDataGridView.Rows(a).Cells(0).Value = c - a
            FormReXuhao.ProgressBarRexuhao.Value = a
        Next
        FormReXuhao.Text = "即将完成"
        FormReXuhao.Close()

    End Sub

    ''' <summary>
    ''' Renumbers on demand. The new numbers change only the dataset until Save runs Update.
    ''' </summary>
    Private Sub ReXuhao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReXuhao.Click
        XuhaoSort0()
        XuhaoSort1()
    End Sub

    Private Sub AddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNew.Click

    End Sub

    Private Sub Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click
        Selected = 0
        FormAdd.Show()
        FormAdd.Focus()

    End Sub

    Private Sub MultLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultLine.Click
    End Sub

    Private Sub SingleLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleLine.Click
    End Sub

    Private Sub FenSe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FenSe.Click

    End Sub

    Private Sub FenSe_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FenSe.MouseUp
        ' The left button restores the PaleGreen alternating rows set in Load, the right button
        ' sets them to white, and other buttons do nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.WorklogDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.PaleGreen
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            Me.WorklogDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        Else
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FormSeek_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' Takes focus when the pointer enters, so scrolling and keys reach this window without a
        ' click.
        Me.Focus()
    End Sub

    Private Sub FormSeek_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

    End Sub

    Private Sub FormSeek_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        ' Paired with ResizeEnd, which measures the change from this width.
        OldWidth = Me.Width
    End Sub

    Private Sub FormSeek_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' The content column absorbs the whole change in window width. For example, going from 788
        ' to 988 widens it from 280 to 480. A shrink stops at the column's MinimumWidth.
        Dim delta As Single = Me.Width - OldWidth
        With Me.WorklogDataGridView.Columns(1)
            .Width = Math.Max(.MinimumWidth, .Width + delta)
        End With
    End Sub

    Private Sub MultLine_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MultLine.MouseUp
        ' The left button wraps the content column and AutoResizeRows recomputes row heights to
        ' fit the wrapped text. The right button turns wrapping off and shrinks rows back.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.WorklogDataGridView.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Me.WorklogDataGridView.AutoResizeRows()
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            Me.WorklogDataGridView.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.False
            Me.WorklogDataGridView.AutoResizeRows()
        Else
        End If
    End Sub

    Private Sub SingleLine_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SingleLine.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The left button sizes the content column to the displayed cells. The right button
            ' returns it to NotSet so its set width applies again.
            Me.WorklogDataGridView.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            Me.WorklogDataGridView.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
        Else
        End If
    End Sub

    Private Sub WorklogDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WorklogDataGridView.CellContentClick

    End Sub

    Private Sub WorklogDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles WorklogDataGridView.DataError
        ' Having a handler stops the grid from showing its default error dialog, so bad cell
        ' values are dropped silently.
        On Error Resume Next

    End Sub

    Private Sub WorklogDataGridView_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles WorklogDataGridView.Resize

    End Sub

    Private Sub Delall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delall.Click
        Dim a As String
        Dim b As Integer
        ' Nothing is removed unless the user answers Yes.
        a = MsgBox("本操作将清空数据库！请慎重使用！" & vbCrLf & "确定吗？（Y/N)", MsgBoxStyle.YesNo)
        If a = vbYes Then
            Try
                ' Removes from the last index down so that earlier indices do not shift. Rows
                ' leave only the bound data; the database changes when Save runs Update.
                For b = WorklogDataGridView.RowCount - 1 To 0 Step -1
                    WorklogBindingSource.RemoveAt(b)
                Next
            Catch ex As System.Exception
                ' An exception stops the loop, and rows already removed stay removed in the
                ' dataset.
                MsgBox(ex.Message)
            End Try
        Else
        End If
    End Sub


End Class
