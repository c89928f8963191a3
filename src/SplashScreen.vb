''' <summary>
''' On load, shows the value of Ver in one label and, in another, a fixed prefix followed by the
''' executable file's creation year and unpadded month.
''' </summary>
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.LabelaVer.Text = Ver

        With My.Computer.FileSystem.GetFileInfo(Application.ExecutablePath).CreationTime
            Me.Label6.Text = "2007.11-" & .Year & "." & .Month
        End With
    End Sub
End Class
