''' <summary>
''' Dialog that shows the current time centred on load; OK opens a web page in the default browser
''' and closes, Cancel just closes.
''' </summary>
Public Class FormNetCheck

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Process.Start("http://blog.example/author")
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub FormNetCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Minutes are not zero-padded, so 9:05 shows as "9:5".
        Label2.Text = Now.Hour & ":" & Now.Minute
        Label2.Left = (Me.Width - Label2.Width) / 2
    End Sub

End Class
