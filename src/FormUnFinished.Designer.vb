<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUnFinished
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.LabelRestTime = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.WorkLogDG = New System.Windows.Forms.DataGridView
        Me.DgBianhao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgstatU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgbeizhu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGNeirong = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorklogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkLogDataSet = New 桌面备忘录.WorkLogDataSet
        Me.WorklogTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter
        Me.RighDG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RightDg_New = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.WorkLogDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RighDG.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelRestTime
        '
        Me.LabelRestTime.AutoSize = True
        Me.LabelRestTime.ForeColor = System.Drawing.Color.White
        Me.LabelRestTime.Location = New System.Drawing.Point(91, 70)
        Me.LabelRestTime.Name = "LabelRestTime"
        Me.LabelRestTime.Size = New System.Drawing.Size(41, 12)
        Me.LabelRestTime.TabIndex = 1
        Me.LabelRestTime.Text = "Label1"
        Me.LabelRestTime.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 113)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(397, 10)
        Me.ProgressBar1.TabIndex = 2
        Me.ProgressBar1.Visible = False
        '
        'WorkLogDG
        '
        Me.WorkLogDG.AllowUserToAddRows = False
        Me.WorkLogDG.AllowUserToDeleteRows = False
        Me.WorkLogDG.AutoGenerateColumns = False
        Me.WorkLogDG.BackgroundColor = System.Drawing.SystemColors.Info
        Me.WorkLogDG.ColumnHeadersHeight = 4
        Me.WorkLogDG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DgBianhao, Me.dgstatU, Me.dgbeizhu, Me.DGNeirong})
        Me.WorkLogDG.DataSource = Me.WorklogBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WorkLogDG.DefaultCellStyle = DataGridViewCellStyle1
        Me.WorkLogDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorkLogDG.Location = New System.Drawing.Point(0, 0)
        Me.WorkLogDG.Name = "WorkLogDG"
        Me.WorkLogDG.ReadOnly = True
        Me.WorkLogDG.RowHeadersWidth = 4
        Me.WorkLogDG.RowTemplate.Height = 23
        Me.WorkLogDG.Size = New System.Drawing.Size(429, 154)
        Me.WorkLogDG.TabIndex = 3
        '
        'DgBianhao
        '
        Me.DgBianhao.DataPropertyName = "编号"
        Me.DgBianhao.HeaderText = "编号"
        Me.DgBianhao.Name = "DgBianhao"
        Me.DgBianhao.ReadOnly = True
        Me.DgBianhao.Width = 30
        '
        'dgstatU
        '
        Me.dgstatU.DataPropertyName = "完成状态"
        Me.dgstatU.HeaderText = "完成状态"
        Me.dgstatU.Name = "dgstatU"
        Me.dgstatU.ReadOnly = True
        Me.dgstatU.Visible = False
        '
        'dgbeizhu
        '
        Me.dgbeizhu.DataPropertyName = "备注"
        Me.dgbeizhu.HeaderText = "备注"
        Me.dgbeizhu.Name = "dgbeizhu"
        Me.dgbeizhu.ReadOnly = True
        Me.dgbeizhu.Visible = False
        '
        'DGNeirong
        '
        Me.DGNeirong.DataPropertyName = "工作内容"
        Me.DGNeirong.HeaderText = "工作内容"
        Me.DGNeirong.Name = "DGNeirong"
        Me.DGNeirong.ReadOnly = True
        Me.DGNeirong.Width = 220
        '
        'WorklogBindingSource
        '
        Me.WorklogBindingSource.DataMember = "worklog"
        Me.WorklogBindingSource.DataSource = Me.WorkLogDataSet
        '
        'WorkLogDataSet
        '
        Me.WorkLogDataSet.DataSetName = "WorkLogDataSet"
        Me.WorkLogDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorklogTableAdapter
        '
        Me.WorklogTableAdapter.ClearBeforeFill = True
        '
        'RighDG
        '
        Me.RighDG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightDg_New})
        Me.RighDG.Name = "RighDG"
        Me.RighDG.Size = New System.Drawing.Size(119, 26)
        '
        'RightDg_New
        '
        Me.RightDg_New.Name = "RightDg_New"
        Me.RightDg_New.Size = New System.Drawing.Size(152, 22)
        Me.RightDg_New.Text = "停止休息"
        '
        'FormUnFinished
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(429, 154)
        Me.ContextMenuStrip = Me.RighDG
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LabelRestTime)
        Me.Controls.Add(Me.WorkLogDG)
        Me.Name = "FormUnFinished"
        Me.Text = "未完成任务列表"
        Me.TopMost = True
        CType(Me.WorkLogDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RighDG.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents LabelRestTime As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents WorkLogDG As System.Windows.Forms.DataGridView
    Friend WithEvents WorkLogDataSet As 桌面备忘录.WorkLogDataSet
    Friend WithEvents WorklogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorklogTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter
    Friend WithEvents RighDG As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RightDg_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DgBianhao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgstatU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgbeizhu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGNeirong As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
