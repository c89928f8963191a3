<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdd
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
        Me.components = New System.ComponentModel.Container()
        Dim 完成状态Label As System.Windows.Forms.Label
        Dim 备注Label As System.Windows.Forms.Label
        Dim 工作内容Label As System.Windows.Forms.Label
        Dim 时间Label As System.Windows.Forms.Label
        Dim 编号Label As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAdd))
        Me.RightRichtextbox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CaiDanCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaiDanPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightMenu_save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rightmenu_saveClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.撤销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.字体ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查找ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontDialogNR = New System.Windows.Forms.FontDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lastdate = New System.Windows.Forms.TextBox()
        Me.WorklogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkLogDataSet = New 桌面备忘录.WorkLogDataSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Combox_miao = New System.Windows.Forms.ComboBox()
        Me.Combox_Shi = New System.Windows.Forms.ComboBox()
        Me.Combox_fen = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBoxTixing = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxType = New System.Windows.Forms.ComboBox()
        Me.备注TextBox = New System.Windows.Forms.TextBox()
        Me.紧急CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonFindWord = New System.Windows.Forms.Button()
        Me.WordFont = New System.Windows.Forms.Button()
        Me.TextBoxNR = New System.Windows.Forms.RichTextBox()
        Me.完成状态ComboBox = New System.Windows.Forms.ComboBox()
        Me.时间TextBox = New System.Windows.Forms.TextBox()
        Me.编号TextBox = New System.Windows.Forms.TextBox()
        Me.WorklogBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.OldAdd = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.TextBoxPosition = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonAdd = New System.Windows.Forms.ToolStripButton()
        Me.WorklogBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxFind = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAll = New System.Windows.Forms.ToolStripButton()
        Me.Read = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_SaveClose = New System.Windows.Forms.ToolStripButton()
        Me.ButtonTop = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WorklogTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter()
        完成状态Label = New System.Windows.Forms.Label()
        备注Label = New System.Windows.Forms.Label()
        工作内容Label = New System.Windows.Forms.Label()
        时间Label = New System.Windows.Forms.Label()
        编号Label = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.RightRichtextbox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorklogBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WorklogBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '完成状态Label
        '
        完成状态Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        完成状态Label.AutoSize = True
        完成状态Label.Location = New System.Drawing.Point(9, 412)
        完成状态Label.Name = "完成状态Label"
        完成状态Label.Size = New System.Drawing.Size(59, 12)
        完成状态Label.TabIndex = 9
        完成状态Label.Text = "完成状态:"
        '
        '备注Label
        '
        备注Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        备注Label.AutoSize = True
        备注Label.Location = New System.Drawing.Point(179, 411)
        备注Label.Name = "备注Label"
        备注Label.Size = New System.Drawing.Size(35, 12)
        备注Label.TabIndex = 8
        备注Label.Text = "备注:"
        '
        '工作内容Label
        '
        工作内容Label.AutoSize = True
        工作内容Label.Location = New System.Drawing.Point(9, 51)
        工作内容Label.Name = "工作内容Label"
        工作内容Label.Size = New System.Drawing.Size(59, 12)
        工作内容Label.TabIndex = 4
        工作内容Label.Text = "工作内容:"
        '
        '时间Label
        '
        时间Label.AutoSize = True
        时间Label.Location = New System.Drawing.Point(106, 24)
        时间Label.Name = "时间Label"
        时间Label.Size = New System.Drawing.Size(59, 12)
        时间Label.TabIndex = 2
        时间Label.Text = "添加时间:"
        AddHandler 时间Label.Click, AddressOf Me.时间Label_Click
        '
        '编号Label
        '
        编号Label.AutoSize = True
        编号Label.Location = New System.Drawing.Point(9, 24)
        编号Label.Name = "编号Label"
        编号Label.Size = New System.Drawing.Size(35, 12)
        编号Label.TabIndex = 0
        编号Label.Text = "编号:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(130, 51)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(35, 12)
        Label3.TabIndex = 21
        Label3.Text = "类型:"
        '
        'RightRichtextbox
        '
        Me.RightRichtextbox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaiDanCopy, Me.CaiDanPaste, Me.ToolStripMenuItem2, Me.RightMenu_save, Me.Rightmenu_saveClose, Me.ToolStripMenuItem1, Me.撤销ToolStripMenuItem, Me.ToolStripSeparator1, Me.字体ToolStripMenuItem, Me.查找ToolStripMenuItem})
        Me.RightRichtextbox.Name = "ContextMenuStrip1"
        Me.RightRichtextbox.Size = New System.Drawing.Size(176, 208)
        '
        'CaiDanCopy
        '
        Me.CaiDanCopy.Name = "CaiDanCopy"
        Me.CaiDanCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CaiDanCopy.Size = New System.Drawing.Size(175, 22)
        Me.CaiDanCopy.Text = "复制(&C)"
        '
        'CaiDanPaste
        '
        Me.CaiDanPaste.Name = "CaiDanPaste"
        Me.CaiDanPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.CaiDanPaste.Size = New System.Drawing.Size(175, 22)
        Me.CaiDanPaste.Text = "粘贴((&V)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem2.Text = "添加(N)"
        '
        'RightMenu_save
        '
        Me.RightMenu_save.Name = "RightMenu_save"
        Me.RightMenu_save.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.RightMenu_save.Size = New System.Drawing.Size(175, 22)
        Me.RightMenu_save.Text = "保存(&S)"
        '
        'Rightmenu_saveClose
        '
        Me.Rightmenu_saveClose.Name = "Rightmenu_saveClose"
        Me.Rightmenu_saveClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Rightmenu_saveClose.Size = New System.Drawing.Size(175, 22)
        Me.Rightmenu_saveClose.Text = "保存并关闭"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem1.Text = "剪贴(&J)"
        '
        '撤销ToolStripMenuItem
        '
        Me.撤销ToolStripMenuItem.Name = "撤销ToolStripMenuItem"
        Me.撤销ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.撤销ToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.撤销ToolStripMenuItem.Text = "撤销(&Z)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(172, 6)
        '
        '字体ToolStripMenuItem
        '
        Me.字体ToolStripMenuItem.Name = "字体ToolStripMenuItem"
        Me.字体ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.字体ToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.字体ToolStripMenuItem.Text = "字体(&D)"
        '
        '查找ToolStripMenuItem
        '
        Me.查找ToolStripMenuItem.Name = "查找ToolStripMenuItem"
        Me.查找ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.查找ToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.查找ToolStripMenuItem.Text = "查找(&F)"
        Me.查找ToolStripMenuItem.ToolTipText = "在本条记录的工作内容中查找"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Lastdate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Combox_miao)
        Me.GroupBox1.Controls.Add(Me.Combox_Shi)
        Me.GroupBox1.Controls.Add(Me.Combox_fen)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTixing)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBoxType)
        Me.GroupBox1.Controls.Add(备注Label)
        Me.GroupBox1.Controls.Add(Me.备注TextBox)
        Me.GroupBox1.Controls.Add(Me.紧急CheckBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ButtonFindWord)
        Me.GroupBox1.Controls.Add(Me.WordFont)
        Me.GroupBox1.Controls.Add(Me.TextBoxNR)
        Me.GroupBox1.Controls.Add(完成状态Label)
        Me.GroupBox1.Controls.Add(Me.完成状态ComboBox)
        Me.GroupBox1.Controls.Add(工作内容Label)
        Me.GroupBox1.Controls.Add(时间Label)
        Me.GroupBox1.Controls.Add(Me.时间TextBox)
        Me.GroupBox1.Controls.Add(编号Label)
        Me.GroupBox1.Controls.Add(Me.编号TextBox)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(624, 435)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "添加新备忘"
        '
        'Lastdate
        '
        Me.Lastdate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "备注2", True))
        Me.Lastdate.Location = New System.Drawing.Point(674, 20)
        Me.Lastdate.Name = "Lastdate"
        Me.Lastdate.ReadOnly = True
        Me.Lastdate.Size = New System.Drawing.Size(55, 21)
        Me.Lastdate.TabIndex = 32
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(593, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "秒"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(538, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "分"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(483, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "时"
        '
        'Combox_miao
        '
        Me.Combox_miao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combox_miao.FormattingEnabled = True
        Me.Combox_miao.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60"})
        Me.Combox_miao.Location = New System.Drawing.Point(556, 21)
        Me.Combox_miao.Name = "Combox_miao"
        Me.Combox_miao.Size = New System.Drawing.Size(37, 20)
        Me.Combox_miao.TabIndex = 28
        '
        'Combox_Shi
        '
        Me.Combox_Shi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combox_Shi.FormattingEnabled = True
        Me.Combox_Shi.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.Combox_Shi.Location = New System.Drawing.Point(436, 20)
        Me.Combox_Shi.Name = "Combox_Shi"
        Me.Combox_Shi.Size = New System.Drawing.Size(41, 20)
        Me.Combox_Shi.TabIndex = 27
        '
        'Combox_fen
        '
        Me.Combox_fen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combox_fen.FormattingEnabled = True
        Me.Combox_fen.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60"})
        Me.Combox_fen.Location = New System.Drawing.Point(500, 21)
        Me.Combox_fen.Name = "Combox_fen"
        Me.Combox_fen.Size = New System.Drawing.Size(38, 20)
        Me.Combox_fen.TabIndex = 26
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(327, 19)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(103, 21)
        Me.DateTimePicker1.TabIndex = 25
        '
        'ComboBoxTixing
        '
        Me.ComboBoxTixing.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "备注3", True))
        Me.ComboBoxTixing.FormattingEnabled = True
        Me.ComboBoxTixing.Items.AddRange(New Object() {"否", "是"})
        Me.ComboBoxTixing.Location = New System.Drawing.Point(338, 50)
        Me.ComboBoxTixing.Name = "ComboBoxTixing"
        Me.ComboBoxTixing.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxTixing.TabIndex = 24
        Me.ComboBoxTixing.Text = "否"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(280, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "特别提醒"
        '
        'ComboBoxType
        '
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Location = New System.Drawing.Point(171, 48)
        Me.ComboBoxType.Name = "ComboBoxType"
        Me.ComboBoxType.Size = New System.Drawing.Size(103, 20)
        Me.ComboBoxType.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.ComboBoxType, "自动设定工作内容的类型")
        '
        '备注TextBox
        '
        Me.备注TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.备注TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "备注", True))
        Me.备注TextBox.Location = New System.Drawing.Point(232, 408)
        Me.备注TextBox.Name = "备注TextBox"
        Me.备注TextBox.Size = New System.Drawing.Size(248, 21)
        Me.备注TextBox.TabIndex = 4
        '
        '紧急CheckBox
        '
        Me.紧急CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.紧急CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.紧急CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WorklogBindingSource, "紧急", True))
        Me.紧急CheckBox.Location = New System.Drawing.Point(395, 48)
        Me.紧急CheckBox.Name = "紧急CheckBox"
        Me.紧急CheckBox.Size = New System.Drawing.Size(48, 24)
        Me.紧急CheckBox.TabIndex = 19
        Me.紧急CheckBox.Text = "紧急"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "最迟完" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "成日期"
        '
        'ButtonFindWord
        '
        Me.ButtonFindWord.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonFindWord.Location = New System.Drawing.Point(513, 407)
        Me.ButtonFindWord.Name = "ButtonFindWord"
        Me.ButtonFindWord.Size = New System.Drawing.Size(46, 23)
        Me.ButtonFindWord.TabIndex = 13
        Me.ButtonFindWord.Text = "查找"
        Me.ToolTip1.SetToolTip(Me.ButtonFindWord, "在本条工作内容中查找字符")
        Me.ButtonFindWord.UseVisualStyleBackColor = True
        '
        'WordFont
        '
        Me.WordFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WordFont.Location = New System.Drawing.Point(565, 407)
        Me.WordFont.Name = "WordFont"
        Me.WordFont.Size = New System.Drawing.Size(42, 23)
        Me.WordFont.TabIndex = 12
        Me.WordFont.Text = "字体"
        Me.ToolTip1.SetToolTip(Me.WordFont, "设置""工作内容""字体")
        Me.WordFont.UseVisualStyleBackColor = True
        '
        'TextBoxNR
        '
        Me.TextBoxNR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNR.ContextMenuStrip = Me.RightRichtextbox
        Me.TextBoxNR.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "工作内容", True))
        Me.TextBoxNR.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.TextBoxNR.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBoxNR.Location = New System.Drawing.Point(6, 73)
        Me.TextBoxNR.Name = "TextBoxNR"
        Me.TextBoxNR.Size = New System.Drawing.Size(612, 324)
        Me.TextBoxNR.TabIndex = 2
        Me.TextBoxNR.Text = ""
        '
        '完成状态ComboBox
        '
        Me.完成状态ComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.完成状态ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "完成状态", True))
        Me.完成状态ComboBox.FormattingEnabled = True
        Me.完成状态ComboBox.Items.AddRange(New Object() {"否", "是"})
        Me.完成状态ComboBox.Location = New System.Drawing.Point(74, 408)
        Me.完成状态ComboBox.Name = "完成状态ComboBox"
        Me.完成状态ComboBox.Size = New System.Drawing.Size(49, 20)
        Me.完成状态ComboBox.TabIndex = 3
        '
        '时间TextBox
        '
        Me.时间TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "时间", True))
        Me.时间TextBox.Location = New System.Drawing.Point(169, 20)
        Me.时间TextBox.Name = "时间TextBox"
        Me.时间TextBox.Size = New System.Drawing.Size(105, 21)
        Me.时间TextBox.TabIndex = 1
        '
        '编号TextBox
        '
        Me.编号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorklogBindingSource, "编号", True))
        Me.编号TextBox.Location = New System.Drawing.Point(50, 20)
        Me.编号TextBox.Name = "编号TextBox"
        Me.编号TextBox.Size = New System.Drawing.Size(50, 21)
        Me.编号TextBox.TabIndex = 1
        '
        'WorklogBindingNavigator
        '
        Me.WorklogBindingNavigator.AddNewItem = Me.OldAdd
        Me.WorklogBindingNavigator.BindingSource = Me.WorklogBindingSource
        Me.WorklogBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.WorklogBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.WorklogBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.TextBoxPosition, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.OldAdd, Me.ToolStripButtonAdd, Me.BindingNavigatorDeleteItem, Me.WorklogBindingNavigatorSaveItem, Me.TextBoxFind, Me.ToolStripButtonFind, Me.ToolStripButtonAll, Me.Read, Me.ToolStripButton_SaveClose, Me.ButtonTop})
        Me.WorklogBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.WorklogBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.WorklogBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.WorklogBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.WorklogBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.WorklogBindingNavigator.Name = "WorklogBindingNavigator"
        Me.WorklogBindingNavigator.PositionItem = Me.TextBoxPosition
        Me.WorklogBindingNavigator.Size = New System.Drawing.Size(624, 25)
        Me.WorklogBindingNavigator.TabIndex = 3
        Me.WorklogBindingNavigator.Text = "BindingNavigator1"
        '
        'OldAdd
        '
        Me.OldAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OldAdd.Image = CType(resources.GetObject("OldAdd.Image"), System.Drawing.Image)
        Me.OldAdd.Name = "OldAdd"
        Me.OldAdd.RightToLeftAutoMirrorImage = True
        Me.OldAdd.Size = New System.Drawing.Size(23, 22)
        Me.OldAdd.Text = "新添"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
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
        'TextBoxPosition
        '
        Me.TextBoxPosition.AccessibleName = "位置"
        Me.TextBoxPosition.AutoSize = False
        Me.TextBoxPosition.Name = "TextBoxPosition"
        Me.TextBoxPosition.Size = New System.Drawing.Size(50, 21)
        Me.TextBoxPosition.Text = "0"
        Me.TextBoxPosition.ToolTipText = "当前位置"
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
        'ToolStripButtonAdd
        '
        Me.ToolStripButtonAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAdd.Image = My.Resources.jia
        Me.ToolStripButtonAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAdd.Name = "ToolStripButtonAdd"
        Me.ToolStripButtonAdd.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonAdd.Text = "添加备忘"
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
        Me.TextBoxFind.Name = "TextBoxFind"
        Me.TextBoxFind.Size = New System.Drawing.Size(100, 25)
        Me.TextBoxFind.Text = "输入查找内容"
        '
        'ToolStripButtonFind
        '
        Me.ToolStripButtonFind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFind.Image = My.Resources.seek
        Me.ToolStripButtonFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFind.Name = "ToolStripButtonFind"
        Me.ToolStripButtonFind.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFind.Text = "查找记录"
        '
        'ToolStripButtonAll
        '
        Me.ToolStripButtonAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAll.Image = My.Resources.all
        Me.ToolStripButtonAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAll.Name = "ToolStripButtonAll"
        Me.ToolStripButtonAll.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonAll.Text = "显示所有备忘"
        '
        'Read
        '
        Me.Read.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Read.Image = My.Resources.MM_020
        Me.Read.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Read.Name = "Read"
        Me.Read.Size = New System.Drawing.Size(23, 22)
        Me.Read.Text = "阅读模式"
        '
        'ToolStripButton_SaveClose
        '
        Me.ToolStripButton_SaveClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_SaveClose.Image = CType(resources.GetObject("ToolStripButton_SaveClose.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveClose.Name = "ToolStripButton_SaveClose"
        Me.ToolStripButton_SaveClose.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_SaveClose.Text = "ToolStripButton1"
        Me.ToolStripButton_SaveClose.ToolTipText = "保存并关闭（Alrt+S）"
        '
        'ButtonTop
        '
        Me.ButtonTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ButtonTop.Image = CType(resources.GetObject("ButtonTop.Image"), System.Drawing.Image)
        Me.ButtonTop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonTop.Name = "ButtonTop"
        Me.ButtonTop.Size = New System.Drawing.Size(48, 22)
        Me.ButtonTop.Text = "不置顶"
        Me.ButtonTop.ToolTipText = "确定窗体是否在最前-"
        '
        'WorklogTableAdapter
        '
        Me.WorklogTableAdapter.ClearBeforeFill = True
        '
        'FormAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 463)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.WorklogBindingNavigator)
        Me.Name = "FormAdd"
        Me.Text = "添加新备忘"
        Me.TopMost = True
        Me.RightRichtextbox.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorklogBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WorklogBindingNavigator.ResumeLayout(False)
        Me.WorklogBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RightRichtextbox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CaiDanCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaiDanPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 撤销ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialogNR As System.Windows.Forms.FontDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents WordFont As System.Windows.Forms.Button
    Friend WithEvents TextBoxNR As System.Windows.Forms.RichTextBox
    Friend WithEvents 完成状态ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 备注TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 时间TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 编号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonFindWord As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 字体ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查找ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorkLogDataSet As 桌面备忘录.WorkLogDataSet
    Friend WithEvents WorklogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorklogTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter
    Friend WithEvents WorklogBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WorklogBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxFind As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Read As System.Windows.Forms.ToolStripButton
    Friend WithEvents 紧急CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxType As System.Windows.Forms.ComboBox
    Friend WithEvents RightMenu_save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBoxTixing As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton_SaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Rightmenu_saveClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OldAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Combox_miao As System.Windows.Forms.ComboBox
    Friend WithEvents Combox_Shi As System.Windows.Forms.ComboBox
    Friend WithEvents Combox_fen As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lastdate As System.Windows.Forms.TextBox
End Class
