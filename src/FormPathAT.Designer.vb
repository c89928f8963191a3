<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPathAT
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonUpdata = New System.Windows.Forms.Button
        Me.ButtonEnd = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(38, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "如果您导入了1.30版本以前的数据，则需要升级数据库"
        '
        'ButtonUpdata
        '
        Me.ButtonUpdata.Location = New System.Drawing.Point(134, 113)
        Me.ButtonUpdata.Name = "ButtonUpdata"
        Me.ButtonUpdata.Size = New System.Drawing.Size(75, 23)
        Me.ButtonUpdata.TabIndex = 2
        Me.ButtonUpdata.Text = "升级"
        Me.ButtonUpdata.UseVisualStyleBackColor = True
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Location = New System.Drawing.Point(245, 113)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonEnd.TabIndex = 3
        Me.ButtonEnd.Text = "退出"
        Me.ButtonEnd.UseVisualStyleBackColor = True
        '
        'FormPathAT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 205)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonUpdata)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormPathAT"
        Me.Text = "升级数据库"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonUpdata As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
End Class
