Public Class FormYue

    Private Sub FormYue_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If YueBindingSource.Count > 0 Then

            Dim fn As String = Application.StartupPath & "\autoadd.txt"
            ' False overwrites any earlier marker instead of appending.
            My.Computer.FileSystem.WriteAllText(fn, "aaa", False)

        End If

    End Sub

    Private Sub FormYue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YueTableAdapter.Fill(Me.WorkLogDataSet.yue)
        Me.Icon = My.Resources.MianOK
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The navigator adds the row after this handler. Mono's BindingSource.AddNew leaves Position
        ' on the old row, so save would not commit the new one; .NET is already there.
        BeginInvoke(New MethodInvoker(Sub() YueBindingSource.Position = YueBindingSource.Count - 1))
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The navigator deletes after this handler. Mono would commit an open edit into the next row; .NET drops it.
        YueDataGridView.CancelEdit()
    End Sub

    Private Sub YueBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YueBindingNavigatorSaveItem.Click

        Try
            ' Commits the cell still being edited into its row before Update; otherwise the last
            ' typed value is not saved.
            Me.Validate()
            Me.YueBindingSource.EndEdit()
            Me.YueTableAdapter.Update(Me.WorkLogDataSet.yue)
            My.Settings.Save()
            Dim fn As String = Application.StartupPath & "\autoadd.txt"
            If YueDataGridView.RowCount > 0 Then
                My.Computer.FileSystem.WriteAllText(fn, "autoadd", False)
            End If
        Catch ex As Exception
            ' A failed Update lands here, so the marker file is not written.
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
