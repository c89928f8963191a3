''' <summary>
''' Only sets the window icon from the MianOK resource on load.
''' </summary>
Public Class FormJinDu
	Private Sub FormJinDu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
		Me.Icon = My.Resources.MianOK
	End Sub
End Class
