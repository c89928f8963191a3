''' <summary>
''' On load, sets the window icon and a two-line label with the program name and Ver; the OK button
''' closes the window.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MianOK
        LabelName.Text = "桌面备忘录" & vbCrLf & "版本：" & Ver
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
End Class
