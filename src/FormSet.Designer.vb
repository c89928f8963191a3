<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSet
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
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ButtonPath = New System.Windows.Forms.Button
        Me.TextBoxFileName = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ButtonAddressBrowse = New System.Windows.Forms.Button
        Me.TextBoxAddress = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButtonAll = New System.Windows.Forms.RadioButton
        Me.RadioButtonOne = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.FrmPositioin = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPageAuto = New System.Windows.Forms.TabPage
        Me.CheckBoxAutohang = New System.Windows.Forms.CheckBox
        Me.CheckBoxClear = New System.Windows.Forms.CheckBox
        Me.CheckBoxAutoAdd = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxTishi = New System.Windows.Forms.ComboBox
        Me.ButtonOutExit = New System.Windows.Forms.Button
        Me.Tabtype = New System.Windows.Forms.TabPage
        Me.ButtonDel = New System.Windows.Forms.Button
        Me.ButAdd = New System.Windows.Forms.Button
        Me.ComboBoxType = New System.Windows.Forms.ComboBox
        Me.TabElse = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Check_RestForce = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.M90 = New System.Windows.Forms.RadioButton
        Me.M60 = New System.Windows.Forms.RadioButton
        Me.M45 = New System.Windows.Forms.RadioButton
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.CheckBox_Update = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPageAuto.SuspendLayout()
        Me.Tabtype.SuspendLayout()
        Me.TabElse.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonPath)
        Me.GroupBox1.Controls.Add(Me.TextBoxFileName)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 70)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "备份设置"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(240, 16)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "点""保存""按钮时自动备份数据到以下文件"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ButtonPath
        '
        Me.ButtonPath.AutoSize = True
        Me.ButtonPath.Location = New System.Drawing.Point(344, 35)
        Me.ButtonPath.Name = "ButtonPath"
        Me.ButtonPath.Size = New System.Drawing.Size(63, 23)
        Me.ButtonPath.TabIndex = 8
        Me.ButtonPath.Text = "选择位置"
        Me.ButtonPath.UseVisualStyleBackColor = True
        '
        'TextBoxFileName
        '
        Me.TextBoxFileName.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxFileName.Location = New System.Drawing.Point(8, 37)
        Me.TextBoxFileName.Name = "TextBoxFileName"
        Me.TextBoxFileName.ReadOnly = True
        Me.TextBoxFileName.Size = New System.Drawing.Size(330, 21)
        Me.TextBoxFileName.TabIndex = 5
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.ButtonAddressBrowse)
        Me.GroupBox3.Controls.Add(Me.TextBoxAddress)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 73)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(414, 60)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "确定打开的通讯录"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 71)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(414, 60)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "确定打开的通讯录"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(360, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "选择"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Location = New System.Drawing.Point(9, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(341, 21)
        Me.TextBox1.TabIndex = 0
        '
        'ButtonAddressBrowse
        '
        Me.ButtonAddressBrowse.Location = New System.Drawing.Point(360, 24)
        Me.ButtonAddressBrowse.Name = "ButtonAddressBrowse"
        Me.ButtonAddressBrowse.Size = New System.Drawing.Size(48, 23)
        Me.ButtonAddressBrowse.TabIndex = 1
        Me.ButtonAddressBrowse.Text = "选择"
        Me.ButtonAddressBrowse.UseVisualStyleBackColor = True
        '
        'TextBoxAddress
        '
        Me.TextBoxAddress.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxAddress.Location = New System.Drawing.Point(9, 26)
        Me.TextBoxAddress.Name = "TextBoxAddress"
        Me.TextBoxAddress.ReadOnly = True
        Me.TextBoxAddress.Size = New System.Drawing.Size(341, 21)
        Me.TextBoxAddress.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPageAuto)
        Me.TabControl1.Controls.Add(Me.Tabtype)
        Me.TabControl1.Controls.Add(Me.TabElse)
        Me.TabControl1.Location = New System.Drawing.Point(2, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(437, 234)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(429, 208)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "备份及通讯录设置"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButtonAll)
        Me.GroupBox7.Controls.Add(Me.RadioButtonOne)
        Me.GroupBox7.Location = New System.Drawing.Point(238, 147)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(161, 51)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "备忘显示方式"
        '
        'RadioButtonAll
        '
        Me.RadioButtonAll.AutoSize = True
        Me.RadioButtonAll.Location = New System.Drawing.Point(95, 23)
        Me.RadioButtonAll.Name = "RadioButtonAll"
        Me.RadioButtonAll.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonAll.TabIndex = 1
        Me.RadioButtonAll.TabStop = True
        Me.RadioButtonAll.Text = "完整"
        Me.RadioButtonAll.UseVisualStyleBackColor = True
        '
        'RadioButtonOne
        '
        Me.RadioButtonOne.AutoSize = True
        Me.RadioButtonOne.Location = New System.Drawing.Point(23, 23)
        Me.RadioButtonOne.Name = "RadioButtonOne"
        Me.RadioButtonOne.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonOne.TabIndex = 0
        Me.RadioButtonOne.TabStop = True
        Me.RadioButtonOne.Text = "单行"
        Me.RadioButtonOne.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.FrmPositioin)
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 147)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(215, 51)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "主窗体位置"
        '
        'FrmPositioin
        '
        Me.FrmPositioin.AutoSize = True
        Me.FrmPositioin.Location = New System.Drawing.Point(137, 24)
        Me.FrmPositioin.Name = "FrmPositioin"
        Me.FrmPositioin.Size = New System.Drawing.Size(71, 16)
        Me.FrmPositioin.TabIndex = 1
        Me.FrmPositioin.TabStop = True
        Me.FrmPositioin.Text = "屏幕居中"
        Me.FrmPositioin.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "默认位置（靠右侧）"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPageAuto
        '
        Me.TabPageAuto.Controls.Add(Me.CheckBox_Update)
        Me.TabPageAuto.Controls.Add(Me.CheckBoxAutohang)
        Me.TabPageAuto.Controls.Add(Me.CheckBoxClear)
        Me.TabPageAuto.Controls.Add(Me.CheckBoxAutoAdd)
        Me.TabPageAuto.Controls.Add(Me.Label3)
        Me.TabPageAuto.Controls.Add(Me.ComboBoxTishi)
        Me.TabPageAuto.Controls.Add(Me.ButtonOutExit)
        Me.TabPageAuto.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAuto.Name = "TabPageAuto"
        Me.TabPageAuto.Size = New System.Drawing.Size(429, 208)
        Me.TabPageAuto.TabIndex = 2
        Me.TabPageAuto.Text = "自动"
        Me.TabPageAuto.UseVisualStyleBackColor = True
        '
        'CheckBoxAutohang
        '
        Me.CheckBoxAutohang.AutoSize = True
        Me.CheckBoxAutohang.Location = New System.Drawing.Point(18, 131)
        Me.CheckBoxAutohang.Name = "CheckBoxAutohang"
        Me.CheckBoxAutohang.Size = New System.Drawing.Size(204, 16)
        Me.CheckBoxAutohang.TabIndex = 7
        Me.CheckBoxAutohang.Text = "根据记录多少自动调整主窗口高度"
        Me.CheckBoxAutohang.UseVisualStyleBackColor = True
        '
        'CheckBoxClear
        '
        Me.CheckBoxClear.AutoSize = True
        Me.CheckBoxClear.Checked = True
        Me.CheckBoxClear.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxClear.Location = New System.Drawing.Point(18, 102)
        Me.CheckBoxClear.Name = "CheckBoxClear"
        Me.CheckBoxClear.Size = New System.Drawing.Size(288, 16)
        Me.CheckBoxClear.TabIndex = 6
        Me.CheckBoxClear.Text = "休息时自动进行垃圾清理（可极大提高运行速度）"
        Me.CheckBoxClear.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoAdd
        '
        Me.CheckBoxAutoAdd.AutoSize = True
        Me.CheckBoxAutoAdd.Location = New System.Drawing.Point(18, 73)
        Me.CheckBoxAutoAdd.Name = "CheckBoxAutoAdd"
        Me.CheckBoxAutoAdd.Size = New System.Drawing.Size(144, 16)
        Me.CheckBoxAutoAdd.TabIndex = 5
        Me.CheckBoxAutoAdd.Text = "启用自动添加备忘功能"
        Me.CheckBoxAutoAdd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(389, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "缩小到任务栏时自动提示未完成任务间隔（设为0则不提示,单位为分钟）"
        '
        'ComboBoxTishi
        '
        Me.ComboBoxTishi.FormattingEnabled = True
        Me.ComboBoxTishi.Items.AddRange(New Object() {"20", "40", "60", "120", "0"})
        Me.ComboBoxTishi.Location = New System.Drawing.Point(18, 39)
        Me.ComboBoxTishi.Name = "ComboBoxTishi"
        Me.ComboBoxTishi.Size = New System.Drawing.Size(75, 20)
        Me.ComboBoxTishi.TabIndex = 3
        '
        'ButtonOutExit
        '
        Me.ButtonOutExit.Location = New System.Drawing.Point(329, 151)
        Me.ButtonOutExit.Name = "ButtonOutExit"
        Me.ButtonOutExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOutExit.TabIndex = 2
        Me.ButtonOutExit.Text = "退出"
        Me.ButtonOutExit.UseVisualStyleBackColor = True
        '
        'Tabtype
        '
        Me.Tabtype.Controls.Add(Me.ButtonDel)
        Me.Tabtype.Controls.Add(Me.ButAdd)
        Me.Tabtype.Controls.Add(Me.ComboBoxType)
        Me.Tabtype.Location = New System.Drawing.Point(4, 22)
        Me.Tabtype.Name = "Tabtype"
        Me.Tabtype.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabtype.Size = New System.Drawing.Size(429, 208)
        Me.Tabtype.TabIndex = 3
        Me.Tabtype.Text = "类型"
        Me.Tabtype.UseVisualStyleBackColor = True
        '
        'ButtonDel
        '
        Me.ButtonDel.Enabled = False
        Me.ButtonDel.Location = New System.Drawing.Point(166, 45)
        Me.ButtonDel.Name = "ButtonDel"
        Me.ButtonDel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDel.TabIndex = 3
        Me.ButtonDel.Text = "删除"
        Me.ButtonDel.UseVisualStyleBackColor = True
        '
        'ButAdd
        '
        Me.ButAdd.Enabled = False
        Me.ButAdd.Location = New System.Drawing.Point(166, 16)
        Me.ButAdd.Name = "ButAdd"
        Me.ButAdd.Size = New System.Drawing.Size(75, 23)
        Me.ButAdd.TabIndex = 2
        Me.ButAdd.Text = "添加"
        Me.ButAdd.UseVisualStyleBackColor = True
        '
        'ComboBoxType
        '
        Me.ComboBoxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Location = New System.Drawing.Point(36, 16)
        Me.ComboBoxType.Name = "ComboBoxType"
        Me.ComboBoxType.Size = New System.Drawing.Size(124, 150)
        Me.ComboBoxType.TabIndex = 0
        '
        'TabElse
        '
        Me.TabElse.Controls.Add(Me.GroupBox4)
        Me.TabElse.Controls.Add(Me.GroupBox2)
        Me.TabElse.Location = New System.Drawing.Point(4, 22)
        Me.TabElse.Name = "TabElse"
        Me.TabElse.Padding = New System.Windows.Forms.Padding(3)
        Me.TabElse.Size = New System.Drawing.Size(429, 208)
        Me.TabElse.TabIndex = 4
        Me.TabElse.Text = "定时休息"
        Me.TabElse.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Check_RestForce)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(392, 89)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 36)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "休息前不提醒，休息时不允许退出休息状态" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要想退出休息状态只能按关机按钮"
        '
        'Check_RestForce
        '
        Me.Check_RestForce.AutoSize = True
        Me.Check_RestForce.Location = New System.Drawing.Point(18, 16)
        Me.Check_RestForce.Name = "Check_RestForce"
        Me.Check_RestForce.Size = New System.Drawing.Size(156, 16)
        Me.Check_RestForce.TabIndex = 0
        Me.Check_RestForce.Text = """定时休息""采用强制模式"
        Me.Check_RestForce.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.M90)
        Me.GroupBox2.Controls.Add(Me.M60)
        Me.GroupBox2.Controls.Add(Me.M45)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(391, 70)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "设置定时休息的工作时间"
        '
        'M90
        '
        Me.M90.AutoSize = True
        Me.M90.Location = New System.Drawing.Point(243, 32)
        Me.M90.Name = "M90"
        Me.M90.Size = New System.Drawing.Size(59, 16)
        Me.M90.TabIndex = 2
        Me.M90.TabStop = True
        Me.M90.Text = "90分钟"
        Me.M90.UseVisualStyleBackColor = True
        '
        'M60
        '
        Me.M60.AutoSize = True
        Me.M60.Location = New System.Drawing.Point(153, 32)
        Me.M60.Name = "M60"
        Me.M60.Size = New System.Drawing.Size(59, 16)
        Me.M60.TabIndex = 1
        Me.M60.TabStop = True
        Me.M60.Text = "60分钟"
        Me.M60.UseVisualStyleBackColor = True
        '
        'M45
        '
        Me.M45.AutoSize = True
        Me.M45.Location = New System.Drawing.Point(70, 32)
        Me.M45.Name = "M45"
        Me.M45.Size = New System.Drawing.Size(59, 16)
        Me.M45.TabIndex = 0
        Me.M45.TabStop = True
        Me.M45.Text = "45分钟"
        Me.M45.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowApply = True
        '
        'CheckBox_Update
        '
        Me.CheckBox_Update.AutoSize = True
        Me.CheckBox_Update.Location = New System.Drawing.Point(19, 158)
        Me.CheckBox_Update.Name = "CheckBox_Update"
        Me.CheckBox_Update.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox_Update.TabIndex = 8
        Me.CheckBox_Update.Text = "自动检查程序升级情况"
        Me.CheckBox_Update.UseVisualStyleBackColor = True
        '
        'FormSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 244)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.Name = "FormSet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置程序-更改后自动保存"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPageAuto.ResumeLayout(False)
        Me.TabPageAuto.PerformLayout()
        Me.Tabtype.ResumeLayout(False)
        Me.TabElse.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonPath As System.Windows.Forms.Button
    Friend WithEvents TextBoxFileName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonAddressBrowse As System.Windows.Forms.Button
    Friend WithEvents TextBoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabPageAuto As System.Windows.Forms.TabPage
    Friend WithEvents ButtonOutExit As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxTishi As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoAdd As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxClear As System.Windows.Forms.CheckBox
    Friend WithEvents Tabtype As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxType As System.Windows.Forms.ComboBox
    Friend WithEvents ButAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonDel As System.Windows.Forms.Button
    Friend WithEvents TabElse As System.Windows.Forms.TabPage
    Friend WithEvents Check_RestForce As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents M60 As System.Windows.Forms.RadioButton
    Friend WithEvents M45 As System.Windows.Forms.RadioButton
    Friend WithEvents M90 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutohang As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents FrmPositioin As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonAll As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOne As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_Update As System.Windows.Forms.CheckBox
End Class
