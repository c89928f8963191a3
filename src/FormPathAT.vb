' Adds two tables, ri and xingqi, to the worklog.mdb Access database beside the executable, then
' reports success; the form stays above other windows until closed.
Imports System.Data.OleDb
Public Class FormPathAT
    Inherits System.Windows.Forms.Form

    Private Sub ButtonUpdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdata.Click
        ' Only the open is checked. A later CREATE TABLE error, such as a table that already
        ' exists, is skipped and the success message still appears.
        On Error Resume Next
        Dim strconn, sql1C, sql2C As String
        strconn = Application.StartupPath & "\worklog.mdb"
        Dim cnn As OleDbConnection = New Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & strconn)
        cnn.Open()
        ' Without the database nothing can be upgraded, so a failed open is reported and ends here.
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            Exit Sub
        End If

        sql1C = "CREATE TABLE ri(xuhao text(5),neirong text)"
        ' Both tables key rows by a five-character xuhao text.
        sql2C = "CREATE TABLE xingqi(xuhao text(5),xingqi text(2),neirong text)"

        Dim cmd1C As New OleDbCommand(sql1C, cnn)
        cmd1C.ExecuteNonQuery()

        Dim cmd2C As New OleDbCommand(sql2C, cnn)
        cmd2C.ExecuteNonQuery()
        cnn.Close()

        MsgBox("升级成功！")

    End Sub

    Private Sub FormPathAT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps this form above other windows while it is open.
        Me.TopMost = True
    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub
End Class
