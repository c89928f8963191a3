<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormXingQi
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim XingQiLabel As System.Windows.Forms.Label
        Dim NeiRongLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.XingqiDataGridView = New System.Windows.Forms.DataGridView
        Me.XingqiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkLogDataSet = New 桌面备忘录.WorkLogDataSet
        Me.NeiRongTextBox = New System.Windows.Forms.TextBox
        Me.XingQiDomainUpDown = New System.Windows.Forms.DomainUpDown
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonXia = New System.Windows.Forms.Button
        Me.ButtonShang = New System.Windows.Forms.Button
        Me.LabelTiShi = New System.Windows.Forms.Label
        Me.XingqiTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.xingqiTableAdapter
        Me.TextBoxXuhao = New System.Windows.Forms.TextBox
        Me.ButtonDel = New System.Windows.Forms.Button
        Me.ButtonEdit = New System.Windows.Forms.Button
        Me.xuhao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        XingQiLabel = New System.Windows.Forms.Label
        NeiRongLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.XingqiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XingqiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XingQiLabel
        '
        XingQiLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        XingQiLabel.AutoSize = True
        XingQiLabel.Location = New System.Drawing.Point(90, 357)
        XingQiLabel.Name = "XingQiLabel"
        XingQiLabel.Size = New System.Drawing.Size(41, 12)
        XingQiLabel.TabIndex = 1
        XingQiLabel.Text = "星 期:"
        '
        'NeiRongLabel
        '
        NeiRongLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        NeiRongLabel.AutoSize = True
        NeiRongLabel.Location = New System.Drawing.Point(107, 396)
        NeiRongLabel.Name = "NeiRongLabel"
        NeiRongLabel.Size = New System.Drawing.Size(59, 12)
        NeiRongLabel.TabIndex = 3
        NeiRongLabel.Text = "备忘内容:"
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(16, 357)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 12)
        Label2.TabIndex = 12
        Label2.Text = "序号:"
        '
        'XingqiDataGridView
        '
        Me.XingqiDataGridView.AllowUserToAddRows = False
        Me.XingqiDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XingqiDataGridView.AutoGenerateColumns = False
        Me.XingqiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.xuhao, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.XingqiDataGridView.DataSource = Me.XingqiBindingSource
        Me.XingqiDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.XingqiDataGridView.Name = "XingqiDataGridView"
        Me.XingqiDataGridView.ReadOnly = True
        Me.XingqiDataGridView.RowTemplate.Height = 23
        Me.XingqiDataGridView.Size = New System.Drawing.Size(473, 329)
        Me.XingqiDataGridView.TabIndex = 0
        '
        'XingqiBindingSource
        '
        Me.XingqiBindingSource.DataMember = "xingqi"
        Me.XingqiBindingSource.DataSource = Me.WorkLogDataSet
        '
        'WorkLogDataSet
        '
        Me.WorkLogDataSet.DataSetName = "WorkLogDataSet"
        Me.WorkLogDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NeiRongTextBox
        '
        Me.NeiRongTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NeiRongTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XingqiBindingSource, "NeiRong", True))
        Me.NeiRongTextBox.Location = New System.Drawing.Point(175, 393)
        Me.NeiRongTextBox.Multiline = True
        Me.NeiRongTextBox.Name = "NeiRongTextBox"
        Me.NeiRongTextBox.Size = New System.Drawing.Size(301, 46)
        Me.NeiRongTextBox.TabIndex = 1
        '
        'XingQiDomainUpDown
        '
        Me.XingQiDomainUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XingQiDomainUpDown.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.XingQiDomainUpDown.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.XingqiBindingSource, "XingQi", True))
        Me.XingQiDomainUpDown.Items.Add("1")
        Me.XingQiDomainUpDown.Items.Add("2")
        Me.XingQiDomainUpDown.Items.Add("3")
        Me.XingQiDomainUpDown.Items.Add("4")
        Me.XingQiDomainUpDown.Items.Add("5")
        Me.XingQiDomainUpDown.Items.Add("6")
        Me.XingQiDomainUpDown.Items.Add("0")
        Me.XingQiDomainUpDown.Location = New System.Drawing.Point(134, 353)
        Me.XingQiDomainUpDown.Name = "XingQiDomainUpDown"
        Me.XingQiDomainUpDown.ReadOnly = True
        Me.XingQiDomainUpDown.Size = New System.Drawing.Size(46, 21)
        Me.XingQiDomainUpDown.TabIndex = 0
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAdd.Location = New System.Drawing.Point(186, 352)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(53, 22)
        Me.ButtonAdd.TabIndex = 2
        Me.ButtonAdd.Text = "添加"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.Location = New System.Drawing.Point(360, 352)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(46, 22)
        Me.ButtonSave.TabIndex = 3
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonXia
        '
        Me.ButtonXia.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonXia.Location = New System.Drawing.Point(411, 353)
        Me.ButtonXia.Name = "ButtonXia"
        Me.ButtonXia.Size = New System.Drawing.Size(32, 21)
        Me.ButtonXia.TabIndex = 8
        Me.ButtonXia.Text = ">>"
        Me.ButtonXia.UseVisualStyleBackColor = True
        '
        'ButtonShang
        '
        Me.ButtonShang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonShang.Location = New System.Drawing.Point(448, 353)
        Me.ButtonShang.Name = "ButtonShang"
        Me.ButtonShang.Size = New System.Drawing.Size(28, 21)
        Me.ButtonShang.TabIndex = 9
        Me.ButtonShang.Text = "<<"
        Me.ButtonShang.UseVisualStyleBackColor = True
        '
        'LabelTiShi
        '
        Me.LabelTiShi.ForeColor = System.Drawing.Color.Red
        Me.LabelTiShi.Location = New System.Drawing.Point(16, 393)
        Me.LabelTiShi.Name = "LabelTiShi"
        Me.LabelTiShi.Size = New System.Drawing.Size(69, 43)
        Me.LabelTiShi.TabIndex = 10
        Me.LabelTiShi.Text = """序号""不可重复"
        Me.LabelTiShi.Visible = False
        '
        'XingqiTableAdapter
        '
        Me.XingqiTableAdapter.ClearBeforeFill = True
        '
        'TextBoxXuhao
        '
        Me.TextBoxXuhao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxXuhao.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XingqiBindingSource, "xuhao", True))
        Me.TextBoxXuhao.Location = New System.Drawing.Point(54, 353)
        Me.TextBoxXuhao.Name = "TextBoxXuhao"
        Me.TextBoxXuhao.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxXuhao.TabIndex = 11
        '
        'ButtonDel
        '
        Me.ButtonDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDel.Location = New System.Drawing.Point(244, 352)
        Me.ButtonDel.Name = "ButtonDel"
        Me.ButtonDel.Size = New System.Drawing.Size(53, 22)
        Me.ButtonDel.TabIndex = 13
        Me.ButtonDel.Text = "删除"
        Me.ButtonDel.UseVisualStyleBackColor = True
        '
        'ButtonEdit
        '
        Me.ButtonEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonEdit.Location = New System.Drawing.Point(302, 352)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(53, 22)
        Me.ButtonEdit.TabIndex = 14
        Me.ButtonEdit.Text = "修改"
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'xuhao
        '
        Me.xuhao.DataPropertyName = "xuhao"
        Me.xuhao.HeaderText = "序号"
        Me.xuhao.Name = "xuhao"
        Me.xuhao.ReadOnly = True
        Me.xuhao.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "XingQi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "星期"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NeiRong"
        Me.DataGridViewTextBoxColumn2.HeaderText = "备忘内容"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'FormXingQi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 451)
        Me.Controls.Add(Me.ButtonEdit)
        Me.Controls.Add(Me.ButtonDel)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBoxXuhao)
        Me.Controls.Add(Me.LabelTiShi)
        Me.Controls.Add(Me.ButtonShang)
        Me.Controls.Add(Me.ButtonXia)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.XingQiDomainUpDown)
        Me.Controls.Add(NeiRongLabel)
        Me.Controls.Add(Me.NeiRongTextBox)
        Me.Controls.Add(XingQiLabel)
        Me.Controls.Add(Me.XingqiDataGridView)
        Me.Name = "FormXingQi"
        Me.Text = "输入每周自动添加备忘内容"
        CType(Me.XingqiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XingqiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WorkLogDataSet As 桌面备忘录.WorkLogDataSet
    Friend WithEvents XingqiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XingqiTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.xingqiTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XingqiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents NeiRongTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XingQiDomainUpDown As System.Windows.Forms.DomainUpDown
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonXia As System.Windows.Forms.Button
    Friend WithEvents ButtonShang As System.Windows.Forms.Button
    Friend WithEvents LabelTiShi As System.Windows.Forms.Label
    Friend WithEvents TextBoxXuhao As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDel As System.Windows.Forms.Button
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents xuhao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
