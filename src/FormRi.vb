Option Strict On

Public Class FormRi

    Private Sub RiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiBindingNavigatorSaveItem.Click
        Try
            ' Validate and EndEdit commit the cell still being edited, otherwise Update would skip
            ' the last typed change.
            Me.Validate()
            Me.RiBindingSource.EndEdit()
            Me.RiTableAdapter.Update(Me.WorkLogDataSet.Ri)
            My.Settings.Save()

            Dim str As String = Application.StartupPath
            str &= "\autoadd.txt"
            ' With zero rows nothing is written, so a marker left from earlier stays in place.
            If RiDataGridView.RowCount > 0 Then
                My.Computer.FileSystem.WriteAllText(str, "autoadd", False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub FormRi_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Count includes rows not yet saved, so closing writes the marker even when save was never
        ' pressed.
        If RiBindingSource.Count > 0 Then
            '添加自动添加备忘内容的标示。

            Dim str As String = Application.StartupPath
            str &= "\autoadd.txt"

            My.Computer.FileSystem.WriteAllText(str, "aaa", False)
        End If

    End Sub

    Private Sub FormRi_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.Icon = My.Resources.MianOK

        Try
            Me.RiTableAdapter.Fill(Me.WorkLogDataSet.Ri)
        Catch ex As Exception
            ' A failed Fill leaves the grid empty and opens the path window instead.
            FormPathAT.Show()

        End Try

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs)
        My.Settings.Save()
    End Sub

    Private Sub RiDataGridView_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles RiDataGridView.CellBeginEdit
    End Sub

    Private Sub RiDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RiDataGridView.CellContentClick

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        On Error Resume Next
        ' The navigator deletes after this handler. Mono would commit an open edit into the next row; .NET drops it.
        RiDataGridView.CancelEdit()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        On Error Resume Next
        ' The navigator adds the row after this handler. Mono's BindingSource.AddNew leaves Position
        ' on the old row, so save would not commit the new one; .NET is already there.
        BeginInvoke(New MethodInvoker(Sub() RiBindingSource.Position = RiBindingSource.Count - 1))
    End Sub
End Class
