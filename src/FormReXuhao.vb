''' <summary>
''' Form that sets its icon from resources when it loads and closes when Button1 is clicked.
''' </summary>
Public Class FormReXuhao
    Inherits System.Windows.Forms.Form

    Private Sub FormReXuhao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MianOK
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
