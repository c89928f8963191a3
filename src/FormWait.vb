''' <summary>
''' Defines a form whose load handler does nothing yet.
''' </summary>
Public Class FormWait

    Private Sub FormBrowse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
