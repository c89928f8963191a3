''' <summary>
''' Shows the worklog rows returned by FillByNnFinished in a grid and docks the window in the
''' lower-right corner of the screen, with its height set by the row count. Load stores the row
''' count in the shared UnfinishedCount, and Activated reuses it to resize each time the form comes
''' forward. Closing the form resets Formmini.Shijian, and the RightDg_New item also resets
''' GongZuoShijian and Formmini.XiuXiShijian.
''' </summary>
Public Class FormUnFinished
    '####未完成任务列表
    Private Sub FormUnFinished_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Icon = My.Resources.MianOK
        Left = My.Computer.Screen.Bounds.Width - Width * 2
        ' Every activation resizes from UnfinishedCount, 30 px per row as in Load, e.g. 5 gives 180 px.
        Me.Height = UnfinishedCount * 30 + 30
        ' The bottom edge sits 20 px above the screen bottom: for a 768 px screen and a height of
        ' 180, Top is 568.
        Me.Top = My.Computer.Screen.Bounds.Height - Me.Height - 20
        ' This overrides the Left set above and puts the right edge against the screen edge.
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
    End Sub

    Private Sub FormUnFinished_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '####设置窗体关闭的时候减少定准记时器时间
        Formmini.Shijian = 0
    End Sub



    Private Sub FormUnFinished_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WorklogTableAdapter.Fill(Me.WorkLogDataSet.worklog)
        Icon = My.Resources.MianOK
        Try
            Me.WorklogTableAdapter.FillByNnFinished(Me.WorkLogDataSet.worklog)
            ' If the query throws, the message is shown and UnfinishedCount keeps its previous
            ' value.
            UnfinishedCount = WorkLogDG.Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Left = My.Computer.Screen.Bounds.Width - Width * 2
        Show()
        ' The fixed width of 256 leaves 222 px for the DGNeirong column below.
        Width = 256
        Me.Height = WorkLogDG.Rows.Count * 30 + 30
        Top = My.Computer.Screen.Bounds.Height - Height - 20
        Left = My.Computer.Screen.Bounds.Width - Width

        '列宽自适应
        WorkLogDG.Columns("DGNeirong").Width = Me.Width - 34
        WorkLogDG.AutoResizeRows()
        ' Once GongZuoShijian exceeds 2700, Clear.bat in the program folder is started.
        If GongZuoShijian > 2700 Then
            Process.Start(Application.StartupPath + "\Clear.bat")
        End If
    End Sub

    Private Sub RichTextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RichTextBox1_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RichTextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    Private Sub RichTextBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub FillByNnFinishedToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RightDg_New_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightDg_New.Click
        '###关闭窗口，并停止休息，开始工作
        Me.Close()
        ' Close returns, so these resets still run after FormClosing has cleared Formmini.Shijian.
        GongZuoShijian = 0
        Formmini.XiuXiShijian = 0
    End Sub

    Private Sub FontDialog1_Apply(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialog1.Apply

    End Sub
End Class
