''' <summary>
''' Shows a fixed-size dialog whose link label opens a web page in the default browser and whose
''' exit button disposes the form.
''' </summary>
Public Class FormUpload

    Private Sub FormUpload_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MianOK
        MaximizeBox = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://k.wps.cn/register/?invite=INVITE_CODE")
    End Sub

    Private Sub ButtonExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Dispose()
    End Sub
End Class
