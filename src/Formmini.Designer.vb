<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formmini
    Inherits System.Windows.Forms.Form

#Region "主界面开始"

    Public ToJinji As Short
    Public Shijian As Integer  '统计时间
    Public CheckShiJian As Integer   'chec计时
    Public XiuXiShijian As Integer '休息时间
    Public NeiCunShifang As Integer '统计内存释放时间
    Private Short1 As Short
    Private S As Short
    Private A As Short


    Public RightClick As Boolean 'RightClick=TRUE为右键点击，否则为软件启动时收到系统右键消息时

    Public Fsize As Single = 0  '字体大小

    Public Con As String
    Public C1 As String

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents PanelRichtext As System.Windows.Forms.Panel
    Friend WithEvents PanelButton As System.Windows.Forms.Panel
    Friend WithEvents ButtonShi As System.Windows.Forms.Button
    Friend WithEvents CheckBoxRest As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents RightRest As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 暂停ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 继续计时ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重新计时ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 立即休息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxUp As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents WorkLogDataSet As 桌面备忘录.WorkLogDataSet
    Friend WithEvents WorklogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorklogTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.worklogTableAdapter
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents ButtonBrowse As Button
    Friend WithEvents RightForm As ContextMenuStrip
    Friend WithEvents GJLBrowse As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents 通讯录ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents CaiDanShow As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 背景色ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents SaveFileDialog As SaveFileDialog
    Friend WithEvents ToolStripMenuItemShi As ToolStripMenuItem
    Friend WithEvents RenwuLan As NotifyIcon
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ButtonEdit As Button
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents 日备忘ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 每周ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 每月ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents RiBindingSource As BindingSource
    Friend WithEvents RiTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.RiTableAdapter
    Friend WithEvents XingqiBindingSource As BindingSource
    Friend WithEvents XingqiTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.xingqiTableAdapter
    Friend WithEvents YueBindingSource As BindingSource
    Friend WithEvents YueTableAdapter As 桌面备忘录.WorkLogDataSetTableAdapters.yueTableAdapter
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents CheckBoxHide As CheckBox
    Friend WithEvents 清理垃圾ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ButtonMenu As Button
    Friend WithEvents ZhuCaidanRest As ToolStripMenuItem
    Friend WithEvents 暂停计时ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 继续计时ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 重新计时ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 立即休息ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ZhuCaidanClear As ToolStripMenuItem
    Friend WithEvents CaiDanData As ToolStripMenuItem
    Friend WithEvents 导出为文本TToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 导出为ExcelEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents CaiDanOut As ToolStripMenuItem
    Friend WithEvents CaiDanIn As ToolStripMenuItem
    Friend WithEvents TimerCheckNet As Timer
    Friend WithEvents WorklogDG As DataGridView
    Friend WithEvents RighDG As ContextMenuStrip
    Friend WithEvents RightDJ_Finish As ToolStripMenuItem
    Friend WithEvents RightDGJinji As ToolStripMenuItem
    Friend WithEvents RightAll As ToolStripMenuItem
    Friend WithEvents RightDGBuJinji As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents RightDanHang As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents RightDg_New As ToolStripMenuItem
    Friend WithEvents RightDg_edit As ToolStripMenuItem
    Friend WithEvents RightDg_Color As ToolStripMenuItem
    Friend WithEvents RightDgColor_back As ToolStripMenuItem
    Friend WithEvents RightDgColor_Font As ToolStripMenuItem
    Friend WithEvents RightDgColor_Grid As ToolStripMenuItem
    Friend WithEvents RightDG_Max As ToolStripMenuItem
    Friend WithEvents RightDG_OldFont As ToolStripMenuItem
    Friend WithEvents ToolStripMenuYasuo As ToolStripMenuItem
    Friend WithEvents Printer As System.Drawing.Printing.PrintDocument
    Friend WithEvents RightForm_Print As ToolStripMenuItem
    Friend WithEvents ButtonPosition As Button
    Friend WithEvents RightDG_save As ToolStripMenuItem
    Friend WithEvents RightDg_print As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents M45 As ToolStripMenuItem
    Friend WithEvents M60 As ToolStripMenuItem
    Friend WithEvents Mx As ToolStripMenuItem
    Friend WithEvents ButtonBack As Button
    Friend WithEvents ButtonAddress As Button
    Friend WithEvents DGJinJi As DataGridViewCheckBoxColumn
    Friend WithEvents DgLastDate As DataGridViewTextBoxColumn
    Friend WithEvents DGBeizhu As DataGridViewTextBoxColumn
    Friend WithEvents dgbianhao As DataGridViewTextBoxColumn
    Friend WithEvents DGState As DataGridViewTextBoxColumn
    Friend WithEvents DGNeiRong As DataGridViewTextBoxColumn
    Friend WithEvents DgTixing As DataGridViewCheckBoxColumn
    Friend WithEvents RightDg_FontBiger As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripMenuUpdate As ToolStripMenuItem
End Class
