''' <summary>
''' Edits the rows of the dataset's xingqi table through a grid and bound input controls, keeping
''' each row's xuhao equal to its 1-based position. Add suspends binding so the inputs can hold a
''' new entry. Delete removes the current row in memory and sets DelStata. Save then renumbers if
''' DelStata is set, appends a new row if Added is set, and otherwise writes back the edited current
''' row, pushing changes through the table adapter. Lock and unLock gate the inputs between these
''' steps, and closing or saving with rows present overwrites autoadd.txt beside the executable with
''' a marker string.
''' </summary>
Public Class FormXingQi
    ''' <summary>
    ''' Set by Add and cleared by Save; it tells Save to build a new row from the inputs instead of
    ''' writing back the current one.
    ''' </summary>
    Dim Added As Boolean = False
    ''' <summary>
    ''' Set after a deletion; while it is true, Save renumbers every remaining row and then clears
    ''' it.
    ''' </summary>
    Public DelStata As Boolean = False
    ''' <summary>
    ''' Between edits the inputs only display the current row, so they are disabled until Add or
    ''' Edit calls unLock.
    ''' </summary>
    Public Sub Lock()
        TextBoxXuhao.Enabled = False
        NeiRongTextBox.Enabled = False
        XingQiDomainUpDown.Enabled = False
    End Sub
    Public Sub unLock()
        TextBoxXuhao.Enabled = True
        NeiRongTextBox.Enabled = True
        XingQiDomainUpDown.Enabled = True
        XingQiDomainUpDown.Focus()
    End Sub
    ''' <summary>
    ''' Starts at the current position and steps forward one row at a time, writing 1, 2, 3 and so
    ''' on into the bound xuhao box. It then commits and saves the table, so the numbering is only
    ''' right if the binding source sits on the first row beforehand.
    ''' </summary>
    Public Sub ReXuHao()
        For i As Integer = 1 To WorkLogDataSet.xingqi.Count
            TextBoxXuhao.Text = i
            XingqiBindingSource.MoveNext()
        Next
        Me.Validate()
        Me.XingqiBindingSource.EndEdit()
        Me.XingqiTableAdapter.Update(Me.WorkLogDataSet.xingqi)
    End Sub
    Private Sub FormXingQi_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With no rows the file is left untouched; otherwise it is overwritten with the marker
        ' "aaa".
        If XingqiBindingSource.Count > 0 Then
            Dim TempS As String

            TempS = Application.StartupPath & "\autoadd.txt"

            My.Computer.FileSystem.WriteAllText(TempS, "aaa", False)


        End If
    End Sub

    Private Sub FormXingQi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MianOK

        Try
            Me.XingqiTableAdapter.Fill(Me.WorkLogDataSet.xingqi)


        Catch ex As Exception
            ' If the fill throws, FormPathAT is shown and this form still finishes loading with
            ' whatever the table holds.
            FormPathAT.Show()
        End Try

        NeiRongTextBox.ImeMode = Windows.Forms.ImeMode.On
        Lock()

        ' Programmatic mode allows the code-driven sort by xuhao, which keeps grid order equal to
        ' the numbering.
        DataGridViewTextBoxColumn1.SortMode = DataGridViewColumnSortMode.Programmatic

        XingqiDataGridView.Sort(XingqiDataGridView.Columns("xuhao"), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        LabelTiShi.Visible = True
        ButtonAdd.Enabled = False
        ' The inputs hold the new entry until Save, so they must not write into or be reloaded
        ' from the current row meanwhile.
        XingqiBindingSource.SuspendBinding()
        unLock() '解锁进行编辑
        Added = True

        ' The proposed number is one past the current count, so with 4 rows the box shows 5.
        TextBoxXuhao.Text = XingqiBindingSource.Count + 1
    End Sub

    Private Sub XingqiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles XingqiDataGridView.CellContentClick
    End Sub

    Private Sub XingqiDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles XingqiDataGridView.CellDoubleClick

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim TempS As String

        DataGridViewTextBoxColumn1.SortMode = DataGridViewColumnSortMode.Programmatic

        XingqiDataGridView.Sort(XingqiDataGridView.Columns("xuhao"), System.ComponentModel.ListSortDirection.Ascending)

        If DelStata = True Then
            ' Each position i gets i + 1 written into its row, so after deleting the second of
            ' rows 1 to 4 the rest become 1, 2, 3. The grid is sorted first so that positions
            ' follow the old order.
            For i As Integer = 0 To XingqiBindingSource.Count - 1
                XingqiBindingSource.Position = i
                TextBoxXuhao.Text = i + 1
                TextBoxXuhao.DataBindings("Text").WriteValue()
                Me.XingqiBindingSource.EndEdit()
                Me.XingqiTableAdapter.Update(Me.WorkLogDataSet.xingqi)
                Me.XingqiTableAdapter.Fill(Me.WorkLogDataSet.xingqi)
            Next
            DelStata = False
        End If
        If Added = True Then
            Try
                Dim newxingqiRow As WorkLogDataSet.xingqiRow
                newxingqiRow = Me.WorkLogDataSet.xingqi.NewRow()
                ' Numbered the same way as the preview in Add, one past the count.
                newxingqiRow.xuhao = XingqiBindingSource.Count + 1
                newxingqiRow.XingQi = XingQiDomainUpDown.Text
                newxingqiRow.NeiRong = NeiRongTextBox.Text

                Try
                    Me.WorkLogDataSet.xingqi.AddxingqiRow(newxingqiRow)
                    Me.XingqiTableAdapter.Update(Me.WorkLogDataSet.xingqi)
                    Me.XingqiTableAdapter.Fill(Me.WorkLogDataSet.xingqi)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                My.Settings.Save()
                LabelTiShi.Visible = False

                Me.Validate()
                Me.XingqiBindingSource.EndEdit()
                Me.XingqiTableAdapter.Update(Me.WorkLogDataSet.xingqi)
                My.Settings.Save()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ButtonAdd.Enabled = True
            Lock()
            Added = False
            ' Binding resumes only after the new row is stored, so the inputs go back to showing
            ' the current row.
            XingqiBindingSource.ResumeBinding()


        Else
            Try

                Me.Validate()
                ' Mono's Validate does not write the bound controls into the row; this does, as .NET's does.
                For Each b As Binding In XingqiBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
                Me.XingqiBindingSource.EndEdit()
                Me.XingqiTableAdapter.Update(Me.WorkLogDataSet.xingqi)
                My.Settings.Save()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

            ButtonAdd.Enabled = True
            Lock()

        End If

        ButtonDel.Enabled = True
        ButtonEdit.Enabled = True
        ButtonAdd.Enabled = True
        TempS = Application.StartupPath & "\autoadd.txt"
        ' After a save, the marker "autoadd" is written only when the grid has rows, replacing the
        ' closing marker.
        If XingqiDataGridView.RowCount > 0 Then
            My.Computer.FileSystem.WriteAllText(TempS, "autoadd", False)
        End If

    End Sub

    Private Sub ButtonXia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXia.Click
        ' Moves to the next row, and the bound inputs follow it; at the last row it stays put.
        XingqiBindingSource.MoveNext()
    End Sub

    Private Sub ButtonShang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShang.Click
        XingqiBindingSource.MovePrevious()
    End Sub

    Private Sub LabelTiShi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTiShi.Click

    End Sub

    Private Sub ButtonDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel.Click
        ' The removal stays in the dataset until Save. Delete, Edit and Add stay disabled so that
        ' Save renumbers before any new number is handed out. An empty list has nothing to remove.
        If XingqiBindingSource.Count = 0 Then Exit Sub
        XingqiBindingSource.RemoveCurrent()
        DelStata = True
        ButtonDel.Enabled = False
        ButtonEdit.Enabled = False
        ButtonAdd.Enabled = False
    End Sub

    Private Sub NeiRongTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeiRongTextBox.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        NeiRongTextBox.Focus()

        NeiRongTextBox.ImeMode = ImeMode.On

    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        ' Unlocks without setting Added, so the next Save takes the branch that writes back the
        ' current row.
        unLock()
    End Sub
End Class
