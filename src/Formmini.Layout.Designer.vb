Partial Class Formmini
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formmini))
        Me.PanelRichtext = New System.Windows.Forms.Panel
        Me.WorklogDG = New System.Windows.Forms.DataGridView
        Me.DGJinJi = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DgLastDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGBeizhu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgbianhao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGState = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGNeiRong = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DgTixing = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.RighDG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RightDJ_Finish = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDg_New = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDg_edit = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDG_save = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDg_print = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.RightDGJinji = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDGBuJinji = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.RightDg_Color = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDgColor_back = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDgColor_Font = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDgColor_Grid = New System.Windows.Forms.ToolStripMenuItem
        Me.RightAll = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDanHang = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDg_FontBiger = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.RightDG_Max = New System.Windows.Forms.ToolStripMenuItem
        Me.RightDG_OldFont = New System.Windows.Forms.ToolStripMenuItem
        Me.WorklogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkLogDataSet = New 桌面备忘录.WorkLogDataSet
        Me.PanelButton = New System.Windows.Forms.Panel
        Me.RightForm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.GJLBrowse = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.日备忘ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.每周ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.每月ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CaiDanOut = New System.Windows.Forms.ToolStripMenuItem
        Me.CaiDanIn = New System.Windows.Forms.ToolStripMenuItem
        Me.CaiDanData = New System.Windows.Forms.ToolStripMenuItem
        Me.导出为文本TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.导出为ExcelEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightForm_Print = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.背景色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.通讯录ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CaiDanShow = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuYasuo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemShi = New System.Windows.Forms.ToolStripMenuItem
        Me.ZhuCaidanRest = New System.Windows.Forms.ToolStripMenuItem
        Me.暂停计时ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.继续计时ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.重新计时ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.立即休息ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ZhuCaidanClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonAddress = New System.Windows.Forms.Button
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.ButtonPosition = New System.Windows.Forms.Button
        Me.ButtonMenu = New System.Windows.Forms.Button
        Me.CheckBoxRest = New System.Windows.Forms.CheckBox
        Me.RightRest = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.暂停ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.继续计时ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.重新计时ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.立即休息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M45 = New System.Windows.Forms.ToolStripMenuItem
        Me.M60 = New System.Windows.Forms.ToolStripMenuItem
        Me.Mx = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.清理垃圾ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.ButtonEdit = New System.Windows.Forms.Button
        Me.CheckBoxHide = New System.Windows.Forms.CheckBox
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.CheckBoxUp = New System.Windows.Forms.CheckBox
        Me.ButtonShi = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.RenwuLan = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TimerCheckNet = New System.Windows.Forms.Timer(Me.components)
        Me.WorklogTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter
        Me.RiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.RiTableAdapter
        Me.XingqiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XingqiTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.xingqiTableAdapter
        Me.YueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YueTableAdapter = New 桌面备忘录.WorkLogDataSetTableAdapters.yueTableAdapter
        Me.Printer = New System.Drawing.Printing.PrintDocument
        Me.PanelRichtext.SuspendLayout()
        CType(Me.WorklogDG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RighDG.SuspendLayout()
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButton.SuspendLayout()
        Me.RightForm.SuspendLayout()
        Me.RightRest.SuspendLayout()
        CType(Me.RiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XingqiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelRichtext
        '
        Me.PanelRichtext.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelRichtext.Controls.Add(Me.WorklogDG)
        Me.PanelRichtext.Location = New System.Drawing.Point(2, 3)
        Me.PanelRichtext.Name = "PanelRichtext"
        Me.PanelRichtext.Size = New System.Drawing.Size(185, 430)
        Me.PanelRichtext.TabIndex = 0
        '
        'WorklogDG
        '
        Me.WorklogDG.AllowUserToAddRows = False
        Me.WorklogDG.AllowUserToDeleteRows = False
        Me.WorklogDG.AutoGenerateColumns = False
        Me.WorklogDG.BackgroundColor = System.Drawing.SystemColors.Info
        Me.WorklogDG.ColumnHeadersHeight = 4
        Me.WorklogDG.ColumnHeadersVisible = False
        Me.WorklogDG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGJinJi, Me.DgLastDate, Me.DGBeizhu, Me.dgbianhao, Me.DGState, Me.DGNeiRong, Me.DgTixing})
        Me.WorklogDG.ContextMenuStrip = Me.RighDG
        Me.WorklogDG.DataSource = Me.WorklogBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WorklogDG.DefaultCellStyle = DataGridViewCellStyle1
        Me.WorklogDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorklogDG.GridColor = System.Drawing.SystemColors.Desktop
        Me.WorklogDG.Location = New System.Drawing.Point(0, 0)
        Me.WorklogDG.Name = "WorklogDG"
        Me.WorklogDG.RowHeadersVisible = False
        Me.WorklogDG.RowHeadersWidth = 4
        Me.WorklogDG.RowTemplate.Height = 23
        Me.WorklogDG.Size = New System.Drawing.Size(185, 430)
        Me.WorklogDG.TabIndex = 2
        '
        'DGJinJi
        '
        Me.DGJinJi.DataPropertyName = "紧急"
        Me.DGJinJi.HeaderText = "紧急"
        Me.DGJinJi.Name = "DGJinJi"
        Me.DGJinJi.Visible = False
        '
        'DgLastDate
        '
        Me.DgLastDate.DataPropertyName = "备注2"
        Me.DgLastDate.HeaderText = "最后时间"
        Me.DgLastDate.Name = "DgLastDate"
        Me.DgLastDate.Visible = False
        '
        'DGBeizhu
        '
        Me.DGBeizhu.DataPropertyName = "备注"
        Me.DGBeizhu.HeaderText = "备注"
        Me.DGBeizhu.Name = "DGBeizhu"
        Me.DGBeizhu.Visible = False
        '
        'dgbianhao
        '
        Me.dgbianhao.DataPropertyName = "编号"
        Me.dgbianhao.HeaderText = "编号"
        Me.dgbianhao.Name = "dgbianhao"
        Me.dgbianhao.Visible = False
        '
        'DGState
        '
        Me.DGState.DataPropertyName = "完成状态"
        Me.DGState.HeaderText = "状态"
        Me.DGState.Name = "DGState"
        Me.DGState.Visible = False
        '
        'DGNeiRong
        '
        Me.DGNeiRong.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DGNeiRong.DataPropertyName = "工作内容"
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGNeiRong.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGNeiRong.HeaderText = "工作内容"
        Me.DGNeiRong.Name = "dgneirong"
        Me.DGNeiRong.Width = 183
        '
        'DgTixing
        '
        Me.DgTixing.DataPropertyName = "备注3"
        Me.DgTixing.HeaderText = "特定提醒"
        Me.DgTixing.Name = "DgTixing"
        Me.DgTixing.Visible = False
        '
        'RighDG
        '
        Me.RighDG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightDJ_Finish, Me.RightDg_New, Me.RightDg_edit, Me.RightDG_save, Me.RightDg_print, Me.ToolStripSeparator6, Me.RightDGJinji, Me.RightDGBuJinji, Me.ToolStripSeparator3, Me.RightDg_Color, Me.RightAll, Me.RightDanHang, Me.RightDg_FontBiger, Me.ToolStripSeparator2, Me.RightDG_Max, Me.RightDG_OldFont})
        Me.RighDG.Name = "RighDG"
        Me.RighDG.Size = New System.Drawing.Size(169, 308)
        '
        'RightDJ_Finish
        '
        Me.RightDJ_Finish.Name = "RightDJ_Finish"
        Me.RightDJ_Finish.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.RightDJ_Finish.Size = New System.Drawing.Size(168, 22)
        Me.RightDJ_Finish.Text = "完成备忘"
        '
        'RightDg_New
        '
        Me.RightDg_New.Name = "RightDg_New"
        Me.RightDg_New.Size = New System.Drawing.Size(168, 22)
        Me.RightDg_New.Text = "新增备忘"
        '
        'RightDg_edit
        '
        Me.RightDg_edit.Name = "RightDg_edit"
        Me.RightDg_edit.Size = New System.Drawing.Size(168, 22)
        Me.RightDg_edit.Text = "更改备忘"
        '
        'RightDG_save
        '
        Me.RightDG_save.Name = "RightDG_save"
        Me.RightDG_save.Size = New System.Drawing.Size(168, 22)
        Me.RightDG_save.Text = "保存(&S)"
        '
        'RightDg_print
        '
        Me.RightDg_print.Name = "RightDg_print"
        Me.RightDg_print.Size = New System.Drawing.Size(168, 22)
        Me.RightDg_print.Text = "打印当前(&P)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(165, 6)
        '
        'RightDGJinji
        '
        Me.RightDGJinji.Name = "RightDGJinji"
        Me.RightDGJinji.Size = New System.Drawing.Size(168, 22)
        Me.RightDGJinji.Text = "设为紧急"
        Me.RightDGJinji.ToolTipText = "设为紧急后将靠前排列"
        '
        'RightDGBuJinji
        '
        Me.RightDGBuJinji.Name = "RightDGBuJinji"
        Me.RightDGBuJinji.Size = New System.Drawing.Size(168, 22)
        Me.RightDGBuJinji.Text = "取消紧急"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
        '
        'RightDg_Color
        '
        Me.RightDg_Color.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightDgColor_back, Me.RightDgColor_Font, Me.RightDgColor_Grid})
        Me.RightDg_Color.Name = "RightDg_Color"
        Me.RightDg_Color.Size = New System.Drawing.Size(168, 22)
        Me.RightDg_Color.Text = "颜色设置"
        '
        'RightDgColor_back
        '
        Me.RightDgColor_back.Name = "RightDgColor_back"
        Me.RightDgColor_back.Size = New System.Drawing.Size(100, 22)
        Me.RightDgColor_back.Text = "背景"
        '
        'RightDgColor_Font
        '
        Me.RightDgColor_Font.Name = "RightDgColor_Font"
        Me.RightDgColor_Font.Size = New System.Drawing.Size(100, 22)
        Me.RightDgColor_Font.Text = "文字"
        '
        'RightDgColor_Grid
        '
        Me.RightDgColor_Grid.Name = "RightDgColor_Grid"
        Me.RightDgColor_Grid.Size = New System.Drawing.Size(100, 22)
        Me.RightDgColor_Grid.Text = "边线"
        '
        'RightAll
        '
        Me.RightAll.Name = "RightAll"
        Me.RightAll.Size = New System.Drawing.Size(168, 22)
        Me.RightAll.Text = "完整显示"
        '
        'RightDanHang
        '
        Me.RightDanHang.Name = "RightDanHang"
        Me.RightDanHang.Size = New System.Drawing.Size(168, 22)
        Me.RightDanHang.Text = "单行显示"
        '
        'RightDg_FontBiger
        '
        Me.RightDg_FontBiger.Name = "RightDg_FontBiger"
        Me.RightDg_FontBiger.Size = New System.Drawing.Size(168, 22)
        Me.RightDg_FontBiger.Text = "字体大小"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(165, 6)
        '
        'RightDG_Max
        '
        Me.RightDG_Max.Name = "RightDG_Max"
        Me.RightDG_Max.Size = New System.Drawing.Size(168, 22)
        Me.RightDG_Max.Text = "最大化"
        '
        'RightDG_OldFont
        '
        Me.RightDG_OldFont.Name = "RightDG_OldFont"
        Me.RightDG_OldFont.Size = New System.Drawing.Size(168, 22)
        Me.RightDG_OldFont.Text = "初始大小"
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
        'PanelButton
        '
        Me.PanelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelButton.ContextMenuStrip = Me.RightForm
        Me.PanelButton.Controls.Add(Me.ButtonAddress)
        Me.PanelButton.Controls.Add(Me.ButtonBack)
        Me.PanelButton.Controls.Add(Me.ButtonPosition)
        Me.PanelButton.Controls.Add(Me.ButtonMenu)
        Me.PanelButton.Controls.Add(Me.CheckBoxRest)
        Me.PanelButton.Controls.Add(Me.LabelInfo)
        Me.PanelButton.Controls.Add(Me.ButtonBrowse)
        Me.PanelButton.Controls.Add(Me.ButtonEdit)
        Me.PanelButton.Controls.Add(Me.CheckBoxHide)
        Me.PanelButton.Controls.Add(Me.ButtonAdd)
        Me.PanelButton.Controls.Add(Me.CheckBoxUp)
        Me.PanelButton.Controls.Add(Me.ButtonShi)
        Me.PanelButton.Location = New System.Drawing.Point(1, 431)
        Me.PanelButton.Name = "PanelButton"
        Me.PanelButton.Size = New System.Drawing.Size(187, 49)
        Me.PanelButton.TabIndex = 1
        '
        'RightForm
        '
        Me.RightForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem12, Me.GJLBrowse, Me.ToolStripMenuItem11, Me.ToolStripSeparator4, Me.CaiDanOut, Me.CaiDanIn, Me.CaiDanData, Me.RightForm_Print, Me.ToolStripMenuItem8, Me.ToolStripSeparator7, Me.背景色ToolStripMenuItem, Me.通讯录ToolStripMenuItem1, Me.CaiDanShow, Me.ToolStripMenuItem10, Me.ToolStripMenuYasuo, Me.ToolStripSeparator9, Me.ToolStripMenuItemShi, Me.ZhuCaidanRest, Me.ZhuCaidanClear, Me.ToolStripMenuItem7, Me.ToolStripSeparator13, Me.ToolStripMenuUpdate, Me.ToolStripMenuItem2, Me.ToolStripMenuItem9, Me.ToolStripSeparator5, Me.退出ToolStripMenuItem})
        Me.RightForm.Name = "ContextMenuStrip1"
        Me.RightForm.Size = New System.Drawing.Size(210, 540)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = Global.桌面备忘录.My.Resources.Resources.jia
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem3.Text = "添加备忘(&N)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = Global.桌面备忘录.My.Resources.Resources.MM_020
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem12.Text = "修改备忘(&G)"
        '
        'GJLBrowse
        '
        Me.GJLBrowse.Image = Global.桌面备忘录.My.Resources.Resources.all
        Me.GJLBrowse.Name = "GJLBrowse"
        Me.GJLBrowse.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.GJLBrowse.Size = New System.Drawing.Size(209, 22)
        Me.GJLBrowse.Text = "浏览数据(&B)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日备忘ToolStripMenuItem, Me.每周ToolStripMenuItem, Me.每月ToolStripMenuItem})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem11.Text = "备忘自动添加(&Z)..."
        '
        '日备忘ToolStripMenuItem
        '
        Me.日备忘ToolStripMenuItem.Name = "日备忘ToolStripMenuItem"
        Me.日备忘ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.日备忘ToolStripMenuItem.Text = "每日"
        '
        '每周ToolStripMenuItem
        '
        Me.每周ToolStripMenuItem.Name = "每周ToolStripMenuItem"
        Me.每周ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.每周ToolStripMenuItem.Text = "每周"
        '
        '每月ToolStripMenuItem
        '
        Me.每月ToolStripMenuItem.Name = "每月ToolStripMenuItem"
        Me.每月ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.每月ToolStripMenuItem.Text = "每月"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(206, 6)
        '
        'CaiDanOut
        '
        Me.CaiDanOut.Image = CType(resources.GetObject("CaiDanOut.Image"), System.Drawing.Image)
        Me.CaiDanOut.Name = "CaiDanOut"
        Me.CaiDanOut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.CaiDanOut.Size = New System.Drawing.Size(209, 22)
        Me.CaiDanOut.Text = "备份数据(&O)"
        '
        'CaiDanIn
        '
        Me.CaiDanIn.Image = Global.桌面备忘录.My.Resources.Resources.导入
        Me.CaiDanIn.Name = "CaiDanIn"
        Me.CaiDanIn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.CaiDanIn.Size = New System.Drawing.Size(209, 22)
        Me.CaiDanIn.Text = "还原数据(&I)"
        '
        'CaiDanData
        '
        Me.CaiDanData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.导出为文本TToolStripMenuItem, Me.导出为ExcelEToolStripMenuItem})
        Me.CaiDanData.Image = Global.桌面备忘录.My.Resources.Resources.ToExcel
        Me.CaiDanData.Name = "CaiDanData"
        Me.CaiDanData.Size = New System.Drawing.Size(209, 22)
        Me.CaiDanData.Text = "数据导出(&D)..."
        '
        '导出为文本TToolStripMenuItem
        '
        Me.导出为文本TToolStripMenuItem.Name = "导出为文本TToolStripMenuItem"
        Me.导出为文本TToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.导出为文本TToolStripMenuItem.Text = "导出为文本(&T)"
        '
        '导出为ExcelEToolStripMenuItem
        '
        Me.导出为ExcelEToolStripMenuItem.Name = "导出为ExcelEToolStripMenuItem"
        Me.导出为ExcelEToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.导出为ExcelEToolStripMenuItem.Text = "导出为Excel(&E)"
        '
        'RightForm_Print
        '
        Me.RightForm_Print.Image = Global.桌面备忘录.My.Resources.Resources.打印机
        Me.RightForm_Print.Name = "RightForm_Print"
        Me.RightForm_Print.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.RightForm_Print.Size = New System.Drawing.Size(209, 22)
        Me.RightForm_Print.Text = "打印选中备忘(&P)"
        Me.RightForm_Print.ToolTipText = "将选中的备忘打印"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem8.Text = "网络存取(&W)...."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(206, 6)
        '
        '背景色ToolStripMenuItem
        '
        Me.背景色ToolStripMenuItem.Name = "背景色ToolStripMenuItem"
        Me.背景色ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.背景色ToolStripMenuItem.Text = "窗体背景色(&J)"
        '
        '通讯录ToolStripMenuItem1
        '
        Me.通讯录ToolStripMenuItem1.Image = Global.桌面备忘录.My.Resources.Resources.通讯录
        Me.通讯录ToolStripMenuItem1.Name = "通讯录ToolStripMenuItem1"
        Me.通讯录ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.通讯录ToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.通讯录ToolStripMenuItem1.Text = "通讯录(&A)"
        '
        'CaiDanShow
        '
        Me.CaiDanShow.Name = "CaiDanShow"
        Me.CaiDanShow.Size = New System.Drawing.Size(209, 22)
        Me.CaiDanShow.Text = "打开主窗体(&O)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem10.Text = "缩小到任务栏(&X)"
        '
        'ToolStripMenuYasuo
        '
        Me.ToolStripMenuYasuo.Name = "ToolStripMenuYasuo"
        Me.ToolStripMenuYasuo.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuYasuo.Text = "压缩数据库(&Y)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(206, 6)
        '
        'ToolStripMenuItemShi
        '
        Me.ToolStripMenuItemShi.Name = "ToolStripMenuItemShi"
        Me.ToolStripMenuItemShi.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItemShi.Text = "释放内存(&F)"
        '
        'ZhuCaidanRest
        '
        Me.ZhuCaidanRest.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.暂停计时ToolStripMenuItem, Me.继续计时ToolStripMenuItem1, Me.重新计时ToolStripMenuItem1, Me.立即休息ToolStripMenuItem1})
        Me.ZhuCaidanRest.Name = "ZhuCaidanRest"
        Me.ZhuCaidanRest.Size = New System.Drawing.Size(209, 22)
        Me.ZhuCaidanRest.Text = "定时休息(&R)"
        '
        '暂停计时ToolStripMenuItem
        '
        Me.暂停计时ToolStripMenuItem.Name = "暂停计时ToolStripMenuItem"
        Me.暂停计时ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.暂停计时ToolStripMenuItem.Text = "暂停计时(&P)"
        '
        '继续计时ToolStripMenuItem1
        '
        Me.继续计时ToolStripMenuItem1.Name = "继续计时ToolStripMenuItem1"
        Me.继续计时ToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.继续计时ToolStripMenuItem1.Text = "继续计时(&C)"
        '
        '重新计时ToolStripMenuItem1
        '
        Me.重新计时ToolStripMenuItem1.Name = "重新计时ToolStripMenuItem1"
        Me.重新计时ToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.重新计时ToolStripMenuItem1.Text = "重新计时(&R)"
        '
        '立即休息ToolStripMenuItem1
        '
        Me.立即休息ToolStripMenuItem1.Name = "立即休息ToolStripMenuItem1"
        Me.立即休息ToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.立即休息ToolStripMenuItem1.Text = "立即休息(&N)"
        '
        'ZhuCaidanClear
        '
        Me.ZhuCaidanClear.Name = "ZhuCaidanClear"
        Me.ZhuCaidanClear.Size = New System.Drawing.Size(209, 22)
        Me.ZhuCaidanClear.Text = "清理垃圾文件(&C)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = Global.桌面备忘录.My.Resources.Resources.ZZ_060
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem7.Text = "程序设置(&S)..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(206, 6)
        '
        'ToolStripMenuUpdate
        '
        Me.ToolStripMenuUpdate.Name = "ToolStripMenuUpdate"
        Me.ToolStripMenuUpdate.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuUpdate.Text = "检查更新"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem2.Text = "关于(&A)"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem9.Text = "帮助(&H)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(206, 6)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.退出ToolStripMenuItem.Text = "退出本程序(&E)"
        '
        'ButtonAddress
        '
        Me.ButtonAddress.Location = New System.Drawing.Point(67, 4)
        Me.ButtonAddress.Name = "ButtonAddress"
        Me.ButtonAddress.Size = New System.Drawing.Size(21, 21)
        Me.ButtonAddress.TabIndex = 64
        Me.ButtonAddress.Text = "通(Ctrl+T)"
        Me.ToolTip1.SetToolTip(Me.ButtonAddress, "打开通讯录")
        Me.ButtonAddress.UseVisualStyleBackColor = True
        '
        'ButtonBack
        '
        Me.ButtonBack.Location = New System.Drawing.Point(23, 26)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(21, 21)
        Me.ButtonBack.TabIndex = 63
        Me.ButtonBack.Text = "备"
        Me.ToolTip1.SetToolTip(Me.ButtonBack, "备份数据")
        Me.ButtonBack.UseVisualStyleBackColor = True
        '
        'ButtonPosition
        '
        Me.ButtonPosition.Location = New System.Drawing.Point(45, 4)
        Me.ButtonPosition.Name = "ButtonPosition"
        Me.ButtonPosition.Size = New System.Drawing.Size(22, 21)
        Me.ButtonPosition.TabIndex = 62
        Me.ButtonPosition.Text = "中"
        Me.ToolTip1.SetToolTip(Me.ButtonPosition, "设置主窗体的位置")
        Me.ButtonPosition.UseVisualStyleBackColor = True
        '
        'ButtonMenu
        '
        Me.ButtonMenu.Location = New System.Drawing.Point(67, 26)
        Me.ButtonMenu.Name = "ButtonMenu"
        Me.ButtonMenu.Size = New System.Drawing.Size(21, 21)
        Me.ButtonMenu.TabIndex = 61
        Me.ButtonMenu.Text = "菜"
        Me.ToolTip1.SetToolTip(Me.ButtonMenu, "主菜单")
        Me.ButtonMenu.UseVisualStyleBackColor = True
        '
        'CheckBoxRest
        '
        Me.CheckBoxRest.AutoSize = True
        Me.CheckBoxRest.Checked = True
        Me.CheckBoxRest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRest.ContextMenuStrip = Me.RightRest
        Me.CheckBoxRest.Location = New System.Drawing.Point(118, 7)
        Me.CheckBoxRest.Name = "CheckBoxRest"
        Me.CheckBoxRest.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxRest.TabIndex = 53
        Me.CheckBoxRest.Text = "定时休息"
        Me.ToolTip1.SetToolTip(Me.CheckBoxRest, "启用每45分钟休息功能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右键设置")
        Me.CheckBoxRest.UseVisualStyleBackColor = True
        '
        'RightRest
        '
        Me.RightRest.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.暂停ToolStripMenuItem, Me.继续计时ToolStripMenuItem, Me.重新计时ToolStripMenuItem, Me.立即休息ToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.清理垃圾ToolStripMenuItem})
        Me.RightRest.Name = "ContextMenuStripRest"
        Me.RightRest.Size = New System.Drawing.Size(158, 142)
        '
        '暂停ToolStripMenuItem
        '
        Me.暂停ToolStripMenuItem.Name = "暂停ToolStripMenuItem"
        Me.暂停ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.暂停ToolStripMenuItem.Text = "暂停计时"
        '
        '继续计时ToolStripMenuItem
        '
        Me.继续计时ToolStripMenuItem.Name = "继续计时ToolStripMenuItem"
        Me.继续计时ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.继续计时ToolStripMenuItem.Text = "继续计时"
        '
        '重新计时ToolStripMenuItem
        '
        Me.重新计时ToolStripMenuItem.Name = "重新计时ToolStripMenuItem"
        Me.重新计时ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.重新计时ToolStripMenuItem.Text = "重新计时"
        '
        '立即休息ToolStripMenuItem
        '
        Me.立即休息ToolStripMenuItem.Name = "立即休息ToolStripMenuItem"
        Me.立即休息ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.立即休息ToolStripMenuItem.Text = "立即休息"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M45, Me.M60, Me.Mx})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem1.Text = "设置工作时间..."
        '
        'M45
        '
        Me.M45.Name = "M45"
        Me.M45.Size = New System.Drawing.Size(114, 22)
        Me.M45.Text = "45分钟"
        '
        'M60
        '
        Me.M60.Name = "M60"
        Me.M60.Size = New System.Drawing.Size(114, 22)
        Me.M60.Text = "60分钟"
        '
        'Mx
        '
        Me.Mx.Name = "Mx"
        Me.Mx.Size = New System.Drawing.Size(114, 22)
        Me.Mx.Text = "自定义"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(154, 6)
        '
        '清理垃圾ToolStripMenuItem
        '
        Me.清理垃圾ToolStripMenuItem.Name = "清理垃圾ToolStripMenuItem"
        Me.清理垃圾ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.清理垃圾ToolStripMenuItem.Text = "清理垃圾"
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelInfo.Location = New System.Drawing.Point(125, 30)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(41, 12)
        Me.LabelInfo.TabIndex = 55
        Me.LabelInfo.Text = "Label1"
        Me.ToolTip1.SetToolTip(Me.LabelInfo, "已用时间和可用内存")
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Location = New System.Drawing.Point(2, 26)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(21, 21)
        Me.ButtonBrowse.TabIndex = 58
        Me.ButtonBrowse.Text = "览"
        Me.ToolTip1.SetToolTip(Me.ButtonBrowse, "浏览及查找记录")
        Me.ButtonBrowse.UseVisualStyleBackColor = True
        '
        'ButtonEdit
        '
        Me.ButtonEdit.Location = New System.Drawing.Point(1, 4)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(22, 21)
        Me.ButtonEdit.TabIndex = 59
        Me.ButtonEdit.Text = "改"
        Me.ToolTip1.SetToolTip(Me.ButtonEdit, "查看、修改与搜索")
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'CheckBoxHide
        '
        Me.CheckBoxHide.AutoSize = True
        Me.CheckBoxHide.Location = New System.Drawing.Point(89, 7)
        Me.CheckBoxHide.Name = "CheckBoxHide"
        Me.CheckBoxHide.Size = New System.Drawing.Size(36, 16)
        Me.CheckBoxHide.TabIndex = 60
        Me.CheckBoxHide.Text = "隐"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHide, "自动隐藏窗体")
        Me.CheckBoxHide.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(23, 4)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(22, 21)
        Me.ButtonAdd.TabIndex = 57
        Me.ButtonAdd.Text = "添"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd, "添加新备忘")
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'CheckBoxUp
        '
        Me.CheckBoxUp.AutoSize = True
        Me.CheckBoxUp.Checked = True
        Me.CheckBoxUp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUp.Location = New System.Drawing.Point(89, 28)
        Me.CheckBoxUp.Name = "CheckBoxUp"
        Me.CheckBoxUp.Size = New System.Drawing.Size(36, 16)
        Me.CheckBoxUp.TabIndex = 56
        Me.CheckBoxUp.Text = "前"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUp, "保持窗体总在最前")
        Me.CheckBoxUp.UseVisualStyleBackColor = True
        '
        'ButtonShi
        '
        Me.ButtonShi.Location = New System.Drawing.Point(44, 26)
        Me.ButtonShi.Name = "ButtonShi"
        Me.ButtonShi.Size = New System.Drawing.Size(21, 21)
        Me.ButtonShi.TabIndex = 54
        Me.ButtonShi.Text = "缩"
        Me.ToolTip1.SetToolTip(Me.ButtonShi, "缩小到任务栏")
        Me.ButtonShi.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'RenwuLan
        '
        Me.RenwuLan.ContextMenuStrip = Me.RightForm
        Me.RenwuLan.Text = "桌面备忘录"
        Me.RenwuLan.Visible = True
        '
        'TimerCheckNet
        '
        Me.TimerCheckNet.Interval = 5000
        '
        'WorklogTableAdapter
        '
        Me.WorklogTableAdapter.ClearBeforeFill = True
        '
        'RiBindingSource
        '
        Me.RiBindingSource.DataMember = "Ri"
        Me.RiBindingSource.DataSource = Me.WorkLogDataSet
        '
        'RiTableAdapter
        '
        Me.RiTableAdapter.ClearBeforeFill = True
        '
        'XingqiBindingSource
        '
        Me.XingqiBindingSource.DataMember = "xingqi"
        Me.XingqiBindingSource.DataSource = Me.WorkLogDataSet
        '
        'XingqiTableAdapter
        '
        Me.XingqiTableAdapter.ClearBeforeFill = True
        '
        'YueBindingSource
        '
        Me.YueBindingSource.DataMember = "yue"
        Me.YueBindingSource.DataSource = Me.WorkLogDataSet
        '
        'YueTableAdapter
        '
        Me.YueTableAdapter.ClearBeforeFill = True
        '
        'Formmini
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkOrange
        Me.ClientSize = New System.Drawing.Size(188, 478)
        Me.ContextMenuStrip = Me.RightForm
        Me.Controls.Add(Me.PanelButton)
        Me.Controls.Add(Me.PanelRichtext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Formmini"
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.Text = "桌面备忘录QQ群1234567"
        Me.PanelRichtext.ResumeLayout(False)
        CType(Me.WorklogDG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RighDG.ResumeLayout(False)
        CType(Me.WorklogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkLogDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButton.ResumeLayout(False)
        Me.PanelButton.PerformLayout()
        Me.RightForm.ResumeLayout(False)
        Me.RightRest.ResumeLayout(False)
        CType(Me.RiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XingqiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
