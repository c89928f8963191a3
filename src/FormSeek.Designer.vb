<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSeek
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSeek))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.WorkLogDataSet = New 桌面备忘录.WorkLogDataSet()
        Me.WorklogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorklogTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter()
        Me.WorklogBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNew = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.Del = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Add = New System.Windows.Forms.ToolStripButton()
        Me.WorklogBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxFind = New System.Windows.Forms.ToolStripTextBox()
        Me.MultLine = New System.Windows.Forms.ToolStripButton()
        Me.SingleLine = New System.Windows.Forms.ToolStripButton()
        Me.FenSe = New System.Windows.Forms.ToolStripButton()
        Me.Current = New System.Windows.Forms.ToolStripButton()
        Me.Showall = New System.Windows.Forms.ToolStripButton()
        Me.ReXuhao = New System.Windows.Forms.ToolStripButton()
        Me.Delall = New System.Windows.Forms.ToolStripButton()
        Me.WorklogDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.紧急 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgLastDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorklogBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WorklogBindingNavigator.SuspendLayout()
        CType(Me.WorklogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WorkLogDataSet
        '
        Me.WorkLogDataSet.DataSetName = "WorkLogDataSet"
        Me.WorkLogDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorklogBindingSource
        '
        Me.WorklogBindingSource.DataMember = "worklog"
        Me.WorklogBindingSource.DataSource = Me.WorkLogDataSet
        '
        'WorklogTableAdapter
        '
        Me.WorklogTableAdapter.ClearBeforeFill = True
        '
        'WorklogBindingNavigator
        '
        Me.WorklogBindingNavigator.AddNewItem = Me.AddNew
        Me.WorklogBindingNavigator.BindingSource = Me.WorklogBindingSource
        Me.WorklogBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.WorklogBindingNavigator.DeleteItem = Me.Del
        Me.WorklogBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.AddNew, Me.Add, Me.Del, Me.WorklogBindingNavigatorSaveItem, Me.TextBoxFind, Me.MultLine, Me.SingleLine, Me.FenSe, Me.Current, Me.Showall, Me.ReXuhao, Me.Delall})
        Me.WorklogBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.WorklogBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.WorklogBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.WorklogBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.WorklogBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.WorklogBindingNavigator.Name = "WorklogBindingNavigator"
        Me.WorklogBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.WorklogBindingNavigator.Size = New System.Drawing.Size(788, 25)
        Me.WorklogBindingNavigator.TabIndex = 0
        Me.WorklogBindingNavigator.Text = "BindingNavigator1"
        '
        'AddNew
        '
        Me.AddNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNew.Image = CType(resources.GetObject("AddNew.Image"), System.Drawing.Image)
        Me.AddNew.Name = "AddNew"
        Me.AddNew.RightToLeftAutoMirrorImage = True
        Me.AddNew.Size = New System.Drawing.Size(23, 22)
        Me.AddNew.Text = "新添"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'Del
        '
        Me.Del.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Del.Image = CType(resources.GetObject("Del.Image"), System.Drawing.Image)
        Me.Del.Name = "Del"
        Me.Del.RightToLeftAutoMirrorImage = True
        Me.Del.Size = New System.Drawing.Size(23, 22)
        Me.Del.Text = "删除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Add
        '
        Me.Add.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Add.Image = CType(resources.GetObject("Add.Image"), System.Drawing.Image)
        Me.Add.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(23, 22)
        Me.Add.Text = "添加备忘"
        '
        'WorklogBindingNavigatorSaveItem
        '
        Me.WorklogBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WorklogBindingNavigatorSaveItem.Image = CType(resources.GetObject("WorklogBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.WorklogBindingNavigatorSaveItem.Name = "WorklogBindingNavigatorSaveItem"
        Me.WorklogBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.WorklogBindingNavigatorSaveItem.Text = "保存数据"
        '
        'TextBoxFind
        '
        Me.TextBoxFind.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(100, 25)
        Me.TextBoxFind.Text = "输入查询内容回车"
        '
        'MultLine
        '
        Me.MultLine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MultLine.Image = My.Resources.Resources.Multline
        Me.MultLine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MultLine.Name = "MultLine"
        Me.MultLine.Size = New System.Drawing.Size(23, 22)
        Me.MultLine.Text = "左击分行显示所有内容，可能需要较多内存。右击恢复"
        '
        'SingleLine
        '
        Me.SingleLine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SingleLine.Image = My.Resources.Resources.singleline
        Me.SingleLine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SingleLine.Name = "SingleLine"
        Me.SingleLine.Size = New System.Drawing.Size(23, 22)
        Me.SingleLine.Text = "左击单行内显示所有内容，右击恢复"
        '
        'FenSe
        '
        Me.FenSe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FenSe.Image = My.Resources.Resources.FenSe
        Me.FenSe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FenSe.Name = "FenSe"
        Me.FenSe.Size = New System.Drawing.Size(23, 22)
        Me.FenSe.Text = "隔行分色显示"
        Me.FenSe.ToolTipText = "左击隔行分色显示，右击单色显示"
        '
        'Current
        '
        Me.Current.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Current.Image = CType(resources.GetObject("Current.Image"), System.Drawing.Image)
        Me.Current.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Current.Name = "Current"
        Me.Current.Size = New System.Drawing.Size(23, 22)
        Me.Current.Text = "当前内容"
        Me.Current.ToolTipText = "用单独的窗体显示当前内容"
        '
        'Showall
        '
        Me.Showall.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Showall.Image = CType(resources.GetObject("Showall.Image"), System.Drawing.Image)
        Me.Showall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Showall.Name = "Showall"
        Me.Showall.Size = New System.Drawing.Size(23, 22)
        Me.Showall.Text = "显示所有"
        Me.Showall.ToolTipText = "显示所有备忘"
        '
        'ReXuhao
        '
        Me.ReXuhao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReXuhao.Image = My.Resources.Resources.sort
        Me.ReXuhao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReXuhao.Name = "ReXuhao"
        Me.ReXuhao.Size = New System.Drawing.Size(23, 22)
        Me.ReXuhao.Text = "重排序号"
        '
        'Delall
        '
        Me.Delall.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delall.Image = My.Resources.Resources.delall
        Me.Delall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delall.Name = "Delall"
        Me.Delall.Size = New System.Drawing.Size(23, 22)
        Me.Delall.Text = "清空数据库"
        '
        'WorklogDataGridView
        '
        Me.WorklogDataGridView.AllowUserToAddRows = False
        Me.WorklogDataGridView.AllowUserToDeleteRows = False
        Me.WorklogDataGridView.AutoGenerateColumns = False
        Me.WorklogDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonShadow
        Me.WorklogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.紧急, Me.DataGridViewTextBoxColumn5, Me.DgLastDate})
        Me.WorklogDataGridView.DataSource = Me.WorklogBindingSource
        Me.WorklogDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorklogDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.WorklogDataGridView.Name = "WorklogDataGridView"
        Me.WorklogDataGridView.RowHeadersWidth = 20
        Me.WorklogDataGridView.RowTemplate.Height = 23
        Me.WorklogDataGridView.Size = New System.Drawing.Size(788, 474)
        Me.WorklogDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "编号"
        Me.DataGridViewTextBoxColumn2.HeaderText = "编号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "工作内容"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "工作内容"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 280
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "时间"
        Me.DataGridViewTextBoxColumn3.HeaderText = "时间"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 170
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "完成状态"
        Me.DataGridViewTextBoxColumn4.HeaderText = "完成状态"
        Me.DataGridViewTextBoxColumn4.Items.AddRange(New Object() {"是", "否"})
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        '紧急
        '
        Me.紧急.DataPropertyName = "紧急"
        Me.紧急.HeaderText = "紧急"
        Me.紧急.Name = "紧急"
        Me.紧急.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "备注"
        Me.DataGridViewTextBoxColumn5.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 35
        '
        'DgLastDate
        '
        Me.DgLastDate.DataPropertyName = "备注2"
        Me.DgLastDate.HeaderText = "最后日期"
        Me.DgLastDate.Name = "DgLastDate"
        Me.DgLastDate.Width = 150
        '
        'FormSeek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 499)
        Me.Controls.Add(Me.WorklogDataGridView)
        Me.Controls.Add(Me.WorklogBindingNavigator)
        Me.Name = "FormSeek"
        Me.Text = "浏览备忘"
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorklogBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WorklogBindingNavigator.ResumeLayout(False)
        Me.WorklogBindingNavigator.PerformLayout()
        CType(Me.WorklogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WorkLogDataSet As 桌面备忘录.WorkLogDataSet
    Friend WithEvents WorklogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorklogTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter
    Friend WithEvents WorklogBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Del As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WorklogBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents WorklogDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxFind As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Current As System.Windows.Forms.ToolStripButton
    Friend WithEvents Showall As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReXuhao As System.Windows.Forms.ToolStripButton
    Friend WithEvents Add As System.Windows.Forms.ToolStripButton
    Friend WithEvents MultLine As System.Windows.Forms.ToolStripButton
    Friend WithEvents SingleLine As System.Windows.Forms.ToolStripButton
    Friend WithEvents FenSe As System.Windows.Forms.ToolStripButton
    Friend WithEvents Delall As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 紧急 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DgLastDate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
