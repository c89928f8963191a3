<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNeirong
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RightRichtextbox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CaiDanCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CaiDanPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.撤销ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.字体ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.查找ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonFind = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.五号蓝色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.小四黑体蓝色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.自ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontSizeJia = New System.Windows.Forms.ToolStripButton
        Me.FontSizeJian = New System.Windows.Forms.ToolStripButton
        Me.NewBackColor = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ButtonSave = New System.Windows.Forms.ToolStripButton
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.RightRichtextbox.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.RichTextBox1.ContextMenuStrip = Me.RightRichtextbox
        Me.RichTextBox1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 26)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(492, 313)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'RightRichtextbox
        '
        Me.RightRichtextbox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaiDanCopy, Me.CaiDanPaste, Me.ToolStripMenuItem1, Me.撤销ToolStripMenuItem, Me.ToolStripSeparator1, Me.字体ToolStripMenuItem, Me.查找ToolStripMenuItem})
        Me.RightRichtextbox.Name = "ContextMenuStrip1"
        Me.RightRichtextbox.Size = New System.Drawing.Size(160, 164)
        '
        'CaiDanCopy
        '
        Me.CaiDanCopy.Name = "CaiDanCopy"
        Me.CaiDanCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CaiDanCopy.Size = New System.Drawing.Size(159, 22)
        Me.CaiDanCopy.Text = "复制(&C)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem1.Text = "剪贴(&J)"
        '
        'CaiDanPaste
        '
        Me.CaiDanPaste.Name = "CaiDanPaste"
        Me.CaiDanPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.CaiDanPaste.Size = New System.Drawing.Size(159, 22)
        Me.CaiDanPaste.Text = "粘贴((&V)"
        '
        '撤销ToolStripMenuItem
        '
        Me.撤销ToolStripMenuItem.Name = "撤销ToolStripMenuItem"
        Me.撤销ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.撤销ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.撤销ToolStripMenuItem.Text = "撤销(&Z)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        '字体ToolStripMenuItem
        '
        Me.字体ToolStripMenuItem.Name = "字体ToolStripMenuItem"
        Me.字体ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.字体ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.字体ToolStripMenuItem.Text = "字体(&D)"
        '
        '查找ToolStripMenuItem
        '
        Me.查找ToolStripMenuItem.Name = "查找ToolStripMenuItem"
        Me.查找ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.查找ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.查找ToolStripMenuItem.Text = "查找(&F)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonFind, Me.ToolStripSplitButton1, Me.FontSizeJia, Me.FontSizeJian, Me.NewBackColor, Me.ToolStripButton1, Me.ButtonSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(492, 27)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonFind
        '
        Me.ToolStripButtonFind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFind.Image = My.Resources.Resources.seek
        Me.ToolStripButtonFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFind.Name = "ToolStripButtonFind"
        Me.ToolStripButtonFind.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButtonFind.Text = "查找"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.五号蓝色ToolStripMenuItem, Me.小四黑体蓝色ToolStripMenuItem, Me.自ToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = My.Resources.Resources.f
        Me.ToolStripSplitButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(34, 24)
        Me.ToolStripSplitButton1.Text = "字体"
        '
        '五号蓝色ToolStripMenuItem
        '
        Me.五号蓝色ToolStripMenuItem.Name = "五号蓝色ToolStripMenuItem"
        Me.五号蓝色ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.五号蓝色ToolStripMenuItem.Text = "五号蓝底白字"
        '
        '小四黑体蓝色ToolStripMenuItem
        '
        Me.小四黑体蓝色ToolStripMenuItem.Name = "小四黑体蓝色ToolStripMenuItem"
        Me.小四黑体蓝色ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.小四黑体蓝色ToolStripMenuItem.Text = "小四黑体蓝色"
        '
        '自ToolStripMenuItem
        '
        Me.自ToolStripMenuItem.Name = "自ToolStripMenuItem"
        Me.自ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.自ToolStripMenuItem.Text = "自定义..."
        '
        'FontSizeJia
        '
        Me.FontSizeJia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FontSizeJia.Image = My.Resources.Resources.f3
        Me.FontSizeJia.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FontSizeJia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FontSizeJia.Name = "FontSizeJia"
        Me.FontSizeJia.Size = New System.Drawing.Size(26, 24)
        Me.FontSizeJia.Text = "增大字号"
        '
        'FontSizeJian
        '
        Me.FontSizeJian.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FontSizeJian.Image = My.Resources.Resources.f4
        Me.FontSizeJian.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FontSizeJian.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FontSizeJian.Name = "FontSizeJian"
        Me.FontSizeJian.Size = New System.Drawing.Size(26, 24)
        Me.FontSizeJian.Text = "减小字号"
        '
        'NewBackColor
        '
        Me.NewBackColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewBackColor.Image = My.Resources.Resources.back
        Me.NewBackColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewBackColor.Name = "NewBackColor"
        Me.NewBackColor.Size = New System.Drawing.Size(23, 24)
        Me.NewBackColor.Text = "背景色"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.window1
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton1.Text = "窗体大小"
        Me.ToolStripButton1.ToolTipText = "自动设置最合适的窗体大小"
        '
        'ButtonSave
        '
        Me.ButtonSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSave.Image = My.Resources.Resources.save
        Me.ButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(23, 24)
        Me.ButtonSave.Text = "保存更改"
        '
        'FormNeirong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 340)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "FormNeirong"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormNeirong"
        Me.RightRichtextbox.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents 五号蓝色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小四黑体蓝色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FontSizeJia As System.Windows.Forms.ToolStripButton
    Friend WithEvents FontSizeJian As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewBackColor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents RightRichtextbox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CaiDanCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaiDanPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 撤销ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 字体ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查找ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
