''' <summary>
''' A message window with three ways out: OK only closes it, Cancel also unticks Formmini's
''' CheckBoxRest, and Retime resets both timers.
''' </summary>
Public Class FormMsg

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()

    End Sub

    Private Sub FormMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Cancel differs from OK only here, switching off the rest option on Formmini before this
        ' window closes.
        Formmini.CheckBoxRest.Checked = False
        Me.Close()

    End Sub

    Private Sub ButtonRetime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRetime.Click
        ' Zeroing both the work and rest counters starts timing over before the window closes.
        GongZuoShijian = 0
        Formmini.XiuXiShijian = 0
        Me.Close()

    End Sub

End Class
