<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHelp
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
        Dim TreeNodeJianJie As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("简介")
        Dim TreeNodeJieMian As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("界面简介")
        Dim TreeNodeTianJia As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("添加备忘")
        Dim TreeNodeWanCheng As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("完成备忘")
        Dim TreeNodeShanChu As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("删除备忘")
        Dim TreeNodeLiuLan As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("浏览及查找")
        Dim TreeNodeBeiFen As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("数据备份")
        Dim TreeNodeZiDongBeifen As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("自动备份数据")
        Dim TreeNodeHuanYuan As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("数据还原")
        Dim TreeNodeZuoZhe As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("使用作者提供的空间")
        Dim TreeNodeZiJi As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("使用自己的空间")
        Dim TreeNodeWangLuoCunQu As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("网络存取", New System.Windows.Forms.TreeNode() {TreeNodeZuoZhe, TreeNodeZiJi})
        Dim TreeNodeTongXunLu As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("添加通讯录")
        Dim TreeNodeYinCang As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("主界面隐藏与显示")
        Dim TreeNodeChaKan As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("隐藏时查看未完成任务")
        Dim TreeNodeZiDongTiShi As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("自动提示未完成任务")
        Dim TreeNodeZanTing As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("暂停与继续计时")
        Dim TreeNodeChongXin As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("重新计时")
        Dim TreeNodeJinJi As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("休息时紧急停止")
        Dim TreeNodeDingShiXiuXi As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("定时休息", New System.Windows.Forms.TreeNode() {TreeNodeZanTing, TreeNodeChongXin, TreeNodeJinJi})
        Dim TreeNodeBook As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("添加及阅读图书")
        Dim TreeNodeYaSuo As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("压缩数据库")
        Dim TreeNodeWithMe As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("备忘随身带")
        Me.TreeViewMulu = New System.Windows.Forms.TreeView()
        Me.LabelVer = New System.Windows.Forms.Label()
        Me.RichTextBoxNeirong = New System.Windows.Forms.RichTextBox()
        Me.LabelBiaoTi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TreeViewMulu
        '
        Me.TreeViewMulu.BackColor = System.Drawing.SystemColors.Info
        Me.TreeViewMulu.Location = New System.Drawing.Point(3, 67)
        Me.TreeViewMulu.Name = "TreeViewMulu"
        TreeNodeJianJie.Name = "jianjie"
        TreeNodeJianJie.Text = "简介"
        TreeNodeJieMian.Name = "jiemian"
        TreeNodeJieMian.Text = "界面简介"
        TreeNodeTianJia.Name = "tianjia"
        TreeNodeTianJia.Text = "添加备忘"
        TreeNodeWanCheng.Name = "wancheng"
        TreeNodeWanCheng.Text = "完成备忘"
        TreeNodeShanChu.Name = "shanchu"
        TreeNodeShanChu.Text = "删除备忘"
        TreeNodeLiuLan.Name = "liulan"
        TreeNodeLiuLan.Text = "浏览及查找"
        TreeNodeBeiFen.Name = "beifen"
        TreeNodeBeiFen.Text = "数据备份"
        TreeNodeZiDongBeifen.Name = "zidongbeifen"
        TreeNodeZiDongBeifen.Text = "自动备份数据"
        TreeNodeHuanYuan.Name = "huanyuan"
        TreeNodeHuanYuan.Text = "数据还原"
        TreeNodeZuoZhe.Name = "zuozhe"
        TreeNodeZuoZhe.Text = "使用作者提供的空间"
        TreeNodeZiJi.Name = "ziji"
        TreeNodeZiJi.Text = "使用自己的空间"
        TreeNodeWangLuoCunQu.Name = "wangluocunqu"
        TreeNodeWangLuoCunQu.Text = "网络存取"
        TreeNodeTongXunLu.Name = "tongxunlu"
        TreeNodeTongXunLu.Text = "添加通讯录"
        TreeNodeYinCang.Name = "yincang"
        TreeNodeYinCang.Text = "主界面隐藏与显示"
        TreeNodeChaKan.Name = "chakan"
        TreeNodeChaKan.Text = "隐藏时查看未完成任务"
        TreeNodeZiDongTiShi.Name = "zidongtishi"
        TreeNodeZiDongTiShi.Text = "自动提示未完成任务"
        TreeNodeZanTing.Name = "zanting"
        TreeNodeZanTing.Text = "暂停与继续计时"
        TreeNodeChongXin.Name = "chongxin"
        TreeNodeChongXin.Text = "重新计时"
        TreeNodeJinJi.Name = "jinji"
        TreeNodeJinJi.Text = "休息时紧急停止"
        TreeNodeDingShiXiuXi.Name = "rest"
        TreeNodeDingShiXiuXi.Text = "定时休息"
        TreeNodeBook.Name = "book"
        TreeNodeBook.Text = "添加及阅读图书"
        TreeNodeBook.ToolTipText = "添加及阅读图书"
        TreeNodeYaSuo.Name = "yasuo"
        TreeNodeYaSuo.Text = "压缩数据库"
        TreeNodeWithMe.Name = "WithMe"
        TreeNodeWithMe.Text = "备忘随身带"
        TreeNodeWithMe.ToolTipText = "用网络或U盘实现多台电脑同用一数据"
        Me.TreeViewMulu.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNodeJianJie, TreeNodeJieMian, TreeNodeTianJia, TreeNodeWanCheng, TreeNodeShanChu, TreeNodeLiuLan, TreeNodeBeiFen, TreeNodeZiDongBeifen, TreeNodeHuanYuan, TreeNodeWangLuoCunQu, TreeNodeTongXunLu, TreeNodeYinCang, TreeNodeChaKan, TreeNodeZiDongTiShi, TreeNodeDingShiXiuXi, TreeNodeBook, TreeNodeYaSuo, TreeNodeWithMe})
        Me.TreeViewMulu.Size = New System.Drawing.Size(159, 383)
        Me.TreeViewMulu.TabIndex = 0
        '
        'LabelVer
        '
        Me.LabelVer.AutoSize = True
        Me.LabelVer.Font = New System.Drawing.Font("黑体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelVer.ForeColor = System.Drawing.Color.Maroon
        Me.LabelVer.Location = New System.Drawing.Point(17, 29)
        Me.LabelVer.Name = "LabelVer"
        Me.LabelVer.Size = New System.Drawing.Size(157, 21)
        Me.LabelVer.TabIndex = 2
        Me.LabelVer.Text = "无忧桌面备忘录"
        '
        'RichTextBoxNeirong
        '
        Me.RichTextBoxNeirong.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxNeirong.ForeColor = System.Drawing.Color.Navy
        Me.RichTextBoxNeirong.Location = New System.Drawing.Point(166, 104)
        Me.RichTextBoxNeirong.Name = "RichTextBoxNeirong"
        Me.RichTextBoxNeirong.Size = New System.Drawing.Size(253, 346)
        Me.RichTextBoxNeirong.TabIndex = 3
        Me.RichTextBoxNeirong.Text = ""
        '
        'LabelBiaoTi
        '
        Me.LabelBiaoTi.BackColor = System.Drawing.SystemColors.Window
        Me.LabelBiaoTi.Font = New System.Drawing.Font("宋体", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelBiaoTi.ForeColor = System.Drawing.Color.Navy
        Me.LabelBiaoTi.Location = New System.Drawing.Point(166, 67)
        Me.LabelBiaoTi.Name = "LabelBiaoTi"
        Me.LabelBiaoTi.Size = New System.Drawing.Size(253, 37)
        Me.LabelBiaoTi.TabIndex = 4
        Me.LabelBiaoTi.Text = "Label1"
        Me.LabelBiaoTi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(423, 459)
        Me.Controls.Add(Me.LabelBiaoTi)
        Me.Controls.Add(Me.RichTextBoxNeirong)
        Me.Controls.Add(Me.LabelVer)
        Me.Controls.Add(Me.TreeViewMulu)
        Me.MaximizeBox = False
        Me.Name = "FormHelp"
        Me.Text = "无忧桌面备忘录帮助信息"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TreeViewMulu As System.Windows.Forms.TreeView
    Friend WithEvents LabelVer As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxNeirong As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelBiaoTi As System.Windows.Forms.Label
End Class
