''' <summary>
''' Shows a tray icon on load and lets the user drag the form: a mouse press records the negated
''' click offset, and each left-button move places the form so that the grabbed point stays under
''' the cursor. Menu items close the form or set GongZuoShijian to zero.
''' </summary>
Public Class FormInfo
    Public MouseOff As Point

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf FormInfo_MouseDown
    End Sub

	Private Sub FormInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
		NotifyIcon1.Icon = My.Resources.MianOK
		NotifyIcon1.Visible = True
	End Sub

	Private Sub FormInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
		If e.Button = Windows.Forms.MouseButtons.Left Then
			Dim CurPosition As Point = MousePosition
			' With MouseOff (-20,-10) and the cursor at (500,300), the form moves to (480,290).
			CurPosition.Offset(MouseOff.X, MouseOff.Y)
			Me.Location = CurPosition
		End If
	End Sub
    
    ''' <summary>
    ''' Keeps the grabbed point: a press at (20,10) in the form gives MouseOff (-20,-10).
    ''' </summary>
    Private Sub FormInfo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        MouseOff = New Point(-e.X, -e.Y)
    End Sub

    Private Sub FormInfo_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move

    End Sub

    Private Sub 隐藏ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 隐藏ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        GongZuoShijian = 0
    End Sub
End Class
